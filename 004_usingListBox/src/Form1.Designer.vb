<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.BasicPayDataSet = New usingListBox.basicPayDataSet()
        Me.PayBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PayTableAdapter = New usingListBox.basicPayDataSetTableAdapters.payTableAdapter()
        Me.TableAdapterManager = New usingListBox.basicPayDataSetTableAdapters.TableAdapterManager()
        Me.IdnoTextBox = New System.Windows.Forms.TextBox()
        Me.NamTextBox = New System.Windows.Forms.TextBox()
        Me.PaycodeTextBox = New System.Windows.Forms.TextBox()
        Me.PayperhrTextBox = New System.Windows.Forms.TextBox()
        Me.HoursTextBox = New System.Windows.Forms.TextBox()
        Me.SalaryTextBox = New System.Windows.Forms.TextBox()
        Dim IdnoLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim NamLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim PaycodeLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim PayperhrLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim HoursLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        Dim SalaryLabel As System.Windows.Forms.Label = New System.Windows.Forms.Label()
        CType(Me.BasicPayDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PayBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ListBox1
        '
        Me.ListBox1.DataSource = Me.PayBindingSource
        Me.ListBox1.DisplayMember = "nam"
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.Location = New System.Drawing.Point(367, 22)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(239, 212)
        Me.ListBox1.TabIndex = 0
        '
        'BasicPayDataSet
        '
        Me.BasicPayDataSet.DataSetName = "basicPayDataSet"
        Me.BasicPayDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'PayBindingSource
        '
        Me.PayBindingSource.DataMember = "pay"
        Me.PayBindingSource.DataSource = Me.BasicPayDataSet
        '
        'PayTableAdapter
        '
        Me.PayTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.payTableAdapter = Me.PayTableAdapter
        Me.TableAdapterManager.UpdateOrder = usingListBox.basicPayDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'IdnoLabel
        '
        IdnoLabel.AutoSize = True
        IdnoLabel.Location = New System.Drawing.Point(62, 19)
        IdnoLabel.Name = "IdnoLabel"
        IdnoLabel.Size = New System.Drawing.Size(30, 13)
        IdnoLabel.TabIndex = 1
        IdnoLabel.Text = "idno:"
        '
        'IdnoTextBox
        '
        Me.IdnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PayBindingSource, "idno", True))
        Me.IdnoTextBox.Location = New System.Drawing.Point(98, 16)
        Me.IdnoTextBox.Name = "IdnoTextBox"
        Me.IdnoTextBox.Size = New System.Drawing.Size(100, 20)
        Me.IdnoTextBox.TabIndex = 2
        '
        'NamLabel
        '
        NamLabel.AutoSize = True
        NamLabel.Location = New System.Drawing.Point(70, 59)
        NamLabel.Name = "NamLabel"
        NamLabel.Size = New System.Drawing.Size(30, 13)
        NamLabel.TabIndex = 3
        NamLabel.Text = "nam:"
        '
        'NamTextBox
        '
        Me.NamTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PayBindingSource, "nam", True))
        Me.NamTextBox.Location = New System.Drawing.Point(136, 52)
        Me.NamTextBox.Name = "NamTextBox"
        Me.NamTextBox.Size = New System.Drawing.Size(100, 20)
        Me.NamTextBox.TabIndex = 4
        '
        'PaycodeLabel
        '
        PaycodeLabel.AutoSize = True
        PaycodeLabel.Location = New System.Drawing.Point(64, 104)
        PaycodeLabel.Name = "PaycodeLabel"
        PaycodeLabel.Size = New System.Drawing.Size(51, 13)
        PaycodeLabel.TabIndex = 5
        PaycodeLabel.Text = "paycode:"
        '
        'PaycodeTextBox
        '
        Me.PaycodeTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PayBindingSource, "paycode", True))
        Me.PaycodeTextBox.Location = New System.Drawing.Point(136, 101)
        Me.PaycodeTextBox.Name = "PaycodeTextBox"
        Me.PaycodeTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PaycodeTextBox.TabIndex = 6
        '
        'PayperhrLabel
        '
        PayperhrLabel.AutoSize = True
        PayperhrLabel.Location = New System.Drawing.Point(62, 128)
        PayperhrLabel.Name = "PayperhrLabel"
        PayperhrLabel.Size = New System.Drawing.Size(51, 13)
        PayperhrLabel.TabIndex = 7
        PayperhrLabel.Text = "payperhr:"
        '
        'PayperhrTextBox
        '
        Me.PayperhrTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PayBindingSource, "payperhr", True))
        Me.PayperhrTextBox.Location = New System.Drawing.Point(136, 128)
        Me.PayperhrTextBox.Name = "PayperhrTextBox"
        Me.PayperhrTextBox.Size = New System.Drawing.Size(100, 20)
        Me.PayperhrTextBox.TabIndex = 8
        '
        'HoursLabel
        '
        HoursLabel.AutoSize = True
        HoursLabel.Location = New System.Drawing.Point(62, 170)
        HoursLabel.Name = "HoursLabel"
        HoursLabel.Size = New System.Drawing.Size(36, 13)
        HoursLabel.TabIndex = 9
        HoursLabel.Text = "hours:"
        '
        'HoursTextBox
        '
        Me.HoursTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PayBindingSource, "hours", True))
        Me.HoursTextBox.Location = New System.Drawing.Point(136, 167)
        Me.HoursTextBox.Name = "HoursTextBox"
        Me.HoursTextBox.Size = New System.Drawing.Size(100, 20)
        Me.HoursTextBox.TabIndex = 10
        '
        'SalaryLabel
        '
        SalaryLabel.AutoSize = True
        SalaryLabel.Location = New System.Drawing.Point(70, 211)
        SalaryLabel.Name = "SalaryLabel"
        SalaryLabel.Size = New System.Drawing.Size(37, 13)
        SalaryLabel.TabIndex = 11
        SalaryLabel.Text = "salary:"
        '
        'SalaryTextBox
        '
        Me.SalaryTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.PayBindingSource, "salary", True))
        Me.SalaryTextBox.Location = New System.Drawing.Point(136, 208)
        Me.SalaryTextBox.Name = "SalaryTextBox"
        Me.SalaryTextBox.Size = New System.Drawing.Size(100, 20)
        Me.SalaryTextBox.TabIndex = 12
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(661, 264)
        Me.Controls.Add(SalaryLabel)
        Me.Controls.Add(Me.SalaryTextBox)
        Me.Controls.Add(HoursLabel)
        Me.Controls.Add(Me.HoursTextBox)
        Me.Controls.Add(PayperhrLabel)
        Me.Controls.Add(Me.PayperhrTextBox)
        Me.Controls.Add(PaycodeLabel)
        Me.Controls.Add(Me.PaycodeTextBox)
        Me.Controls.Add(NamLabel)
        Me.Controls.Add(Me.NamTextBox)
        Me.Controls.Add(IdnoLabel)
        Me.Controls.Add(Me.IdnoTextBox)
        Me.Controls.Add(Me.ListBox1)
        Me.Name = "Form1"
        Me.Text = "Form1"
        CType(Me.BasicPayDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PayBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents BasicPayDataSet As usingListBox.basicPayDataSet
    Friend WithEvents PayBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents PayTableAdapter As usingListBox.basicPayDataSetTableAdapters.payTableAdapter
    Friend WithEvents TableAdapterManager As usingListBox.basicPayDataSetTableAdapters.TableAdapterManager
    Friend WithEvents IdnoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents NamTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PaycodeTextBox As System.Windows.Forms.TextBox
    Friend WithEvents PayperhrTextBox As System.Windows.Forms.TextBox
    Friend WithEvents HoursTextBox As System.Windows.Forms.TextBox
    Friend WithEvents SalaryTextBox As System.Windows.Forms.TextBox

End Class
