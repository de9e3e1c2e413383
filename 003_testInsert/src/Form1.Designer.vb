<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()>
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
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.txtDIdno = New System.Windows.Forms.TextBox()
        Me.txtDDriveNo = New System.Windows.Forms.TextBox()
        Me.txtDDateCont = New System.Windows.Forms.TextBox()
        Me.txtDAmtCont = New System.Windows.Forms.TextBox()
        Me.btnInsert = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DonorDBDataSet = New testInsert.DonorDBDataSet()
        Me.DonationBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DonationTableAdapter = New testInsert.DonorDBDataSetTableAdapters.DonationTableAdapter()
        Me.DIdno = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DDriveNoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DDateContDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DAmtContDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.btnTotal = New System.Windows.Forms.Button()
        Me.txtTotal = New System.Windows.Forms.TextBox()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DonorDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DonationBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'txtDIdno
        '
        Me.txtDIdno.Location = New System.Drawing.Point(55, 16)
        Me.txtDIdno.Name = "txtDIdno"
        Me.txtDIdno.Size = New System.Drawing.Size(136, 20)
        Me.txtDIdno.TabIndex = 0
        '
        'txtDDriveNo
        '
        Me.txtDDriveNo.Location = New System.Drawing.Point(55, 41)
        Me.txtDDriveNo.Name = "txtDDriveNo"
        Me.txtDDriveNo.Size = New System.Drawing.Size(135, 20)
        Me.txtDDriveNo.TabIndex = 1
        '
        'txtDDateCont
        '
        Me.txtDDateCont.Location = New System.Drawing.Point(57, 67)
        Me.txtDDateCont.Name = "txtDDateCont"
        Me.txtDDateCont.Size = New System.Drawing.Size(132, 20)
        Me.txtDDateCont.TabIndex = 2
        '
        'txtDAmtCont
        '
        Me.txtDAmtCont.Location = New System.Drawing.Point(56, 94)
        Me.txtDAmtCont.Name = "txtDAmtCont"
        Me.txtDAmtCont.Size = New System.Drawing.Size(134, 20)
        Me.txtDAmtCont.TabIndex = 3
        '
        'btnInsert
        '
        Me.btnInsert.Location = New System.Drawing.Point(313, 16)
        Me.btnInsert.Name = "btnInsert"
        Me.btnInsert.Size = New System.Drawing.Size(90, 25)
        Me.btnInsert.TabIndex = 4
        Me.btnInsert.Text = "Insert Donation"
        Me.btnInsert.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DIdno, Me.DDriveNoDataGridViewTextBoxColumn, Me.DDateContDataGridViewTextBoxColumn, Me.DAmtContDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.DonationBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(12, 139)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.ReadOnly = True
        Me.DataGridView1.Size = New System.Drawing.Size(444, 108)
        Me.DataGridView1.TabIndex = 5
        '
        'DonorDBDataSet
        '
        Me.DonorDBDataSet.DataSetName = "DonorDBDataSet"
        Me.DonorDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DonationBindingSource
        '
        Me.DonationBindingSource.DataMember = "Donation"
        Me.DonationBindingSource.DataSource = Me.DonorDBDataSet
        '
        'DonationTableAdapter
        '
        Me.DonationTableAdapter.ClearBeforeFill = True
        '
        'DIdno
        '
        Me.DIdno.DataPropertyName = "DIdno"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Blue
        Me.DIdno.DefaultCellStyle = DataGridViewCellStyle1
        Me.DIdno.HeaderText = "DIdno"
        Me.DIdno.Name = "DIdno"
        Me.DIdno.ReadOnly = True
        '
        'DDriveNoDataGridViewTextBoxColumn
        '
        Me.DDriveNoDataGridViewTextBoxColumn.DataPropertyName = "DDriveNo"
        Me.DDriveNoDataGridViewTextBoxColumn.HeaderText = "DDriveNo"
        Me.DDriveNoDataGridViewTextBoxColumn.Name = "DDriveNoDataGridViewTextBoxColumn"
        Me.DDriveNoDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DDateContDataGridViewTextBoxColumn
        '
        Me.DDateContDataGridViewTextBoxColumn.DataPropertyName = "DDateCont"
        Me.DDateContDataGridViewTextBoxColumn.HeaderText = "DDateCont"
        Me.DDateContDataGridViewTextBoxColumn.Name = "DDateContDataGridViewTextBoxColumn"
        Me.DDateContDataGridViewTextBoxColumn.ReadOnly = True
        '
        'DAmtContDataGridViewTextBoxColumn
        '
        Me.DAmtContDataGridViewTextBoxColumn.DataPropertyName = "DAmtCont"
        DataGridViewCellStyle2.Format = "C2"
        DataGridViewCellStyle2.NullValue = Nothing
        Me.DAmtContDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.DAmtContDataGridViewTextBoxColumn.HeaderText = "DAmtCont"
        Me.DAmtContDataGridViewTextBoxColumn.Name = "DAmtContDataGridViewTextBoxColumn"
        Me.DAmtContDataGridViewTextBoxColumn.ReadOnly = True
        '
        'btnTotal
        '
        Me.btnTotal.Location = New System.Drawing.Point(313, 47)
        Me.btnTotal.Name = "btnTotal"
        Me.btnTotal.Size = New System.Drawing.Size(90, 23)
        Me.btnTotal.TabIndex = 6
        Me.btnTotal.Text = "Total"
        Me.btnTotal.UseVisualStyleBackColor = True
        '
        'txtTotal
        '
        Me.txtTotal.Location = New System.Drawing.Point(313, 95)
        Me.txtTotal.Name = "txtTotal"
        Me.txtTotal.Size = New System.Drawing.Size(89, 20)
        Me.txtTotal.TabIndex = 7
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(536, 262)
        Me.Controls.Add(Me.txtTotal)
        Me.Controls.Add(Me.btnTotal)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.btnInsert)
        Me.Controls.Add(Me.txtDAmtCont)
        Me.Controls.Add(Me.txtDDateCont)
        Me.Controls.Add(Me.txtDDriveNo)
        Me.Controls.Add(Me.txtDIdno)
        Me.Name = "Form1"
        Me.Text = "Form1"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DonorDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DonationBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents txtDIdno As System.Windows.Forms.TextBox
    Friend WithEvents txtDDriveNo As System.Windows.Forms.TextBox
    Friend WithEvents txtDDateCont As System.Windows.Forms.TextBox
    Friend WithEvents txtDAmtCont As System.Windows.Forms.TextBox
    Friend WithEvents btnInsert As System.Windows.Forms.Button
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DonorDBDataSet As testInsert.DonorDBDataSet
    Friend WithEvents DonationBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DonationTableAdapter As testInsert.DonorDBDataSetTableAdapters.DonationTableAdapter
    Friend WithEvents DIdno As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DDriveNoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DDateContDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DAmtContDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents btnTotal As System.Windows.Forms.Button
    Friend WithEvents txtTotal As System.Windows.Forms.TextBox

End Class
