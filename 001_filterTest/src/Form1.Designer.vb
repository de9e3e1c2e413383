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
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DIdnoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DStAdrDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DCityDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DStateDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DZipDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DYrFirstDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DContactDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DonorBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DonorDBDataSet = New filterTest.DonorDBDataSet()
        Me.DonorTableAdapter = New filterTest.DonorDBDataSetTableAdapters.DonorTableAdapter()
        Me.TableAdapterManager = New filterTest.DonorDBDataSetTableAdapters.TableAdapterManager()
        Me.AllToolStrip = New System.Windows.Forms.ToolStrip()
        Me.AllToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.ZipToolStrip = New System.Windows.Forms.ToolStrip()
        Me.ZipToolStripButton = New System.Windows.Forms.ToolStripButton()
        Me.CheckedListBox1 = New System.Windows.Forms.CheckedListBox()
        Me.YearFirstToolStrip = New System.Windows.Forms.ToolStrip()
        Me.YearFirstToolStripButton = New System.Windows.Forms.ToolStripButton()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DonorBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DonorDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.AllToolStrip.SuspendLayout()
        Me.ZipToolStrip.SuspendLayout()
        Me.YearFirstToolStrip.SuspendLayout()
        Me.SuspendLayout()
        '
        'DataGridView1
        '
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DIdnoDataGridViewTextBoxColumn, Me.DNameDataGridViewTextBoxColumn, Me.DStAdrDataGridViewTextBoxColumn, Me.DCityDataGridViewTextBoxColumn, Me.DStateDataGridViewTextBoxColumn, Me.DZipDataGridViewTextBoxColumn, Me.DYrFirstDataGridViewTextBoxColumn, Me.DContactDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.DonorBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(0, 79)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(418, 556)
        Me.DataGridView1.TabIndex = 0
        '
        'DIdnoDataGridViewTextBoxColumn
        '
        Me.DIdnoDataGridViewTextBoxColumn.DataPropertyName = "DIdno"
        Me.DIdnoDataGridViewTextBoxColumn.HeaderText = "DIdno"
        Me.DIdnoDataGridViewTextBoxColumn.Name = "DIdnoDataGridViewTextBoxColumn"
        '
        'DNameDataGridViewTextBoxColumn
        '
        Me.DNameDataGridViewTextBoxColumn.DataPropertyName = "DName"
        Me.DNameDataGridViewTextBoxColumn.HeaderText = "DName"
        Me.DNameDataGridViewTextBoxColumn.Name = "DNameDataGridViewTextBoxColumn"
        '
        'DStAdrDataGridViewTextBoxColumn
        '
        Me.DStAdrDataGridViewTextBoxColumn.DataPropertyName = "DStAdr"
        Me.DStAdrDataGridViewTextBoxColumn.HeaderText = "DStAdr"
        Me.DStAdrDataGridViewTextBoxColumn.Name = "DStAdrDataGridViewTextBoxColumn"
        '
        'DCityDataGridViewTextBoxColumn
        '
        Me.DCityDataGridViewTextBoxColumn.DataPropertyName = "DCity"
        Me.DCityDataGridViewTextBoxColumn.HeaderText = "DCity"
        Me.DCityDataGridViewTextBoxColumn.Name = "DCityDataGridViewTextBoxColumn"
        '
        'DStateDataGridViewTextBoxColumn
        '
        Me.DStateDataGridViewTextBoxColumn.DataPropertyName = "DState"
        Me.DStateDataGridViewTextBoxColumn.HeaderText = "DState"
        Me.DStateDataGridViewTextBoxColumn.Name = "DStateDataGridViewTextBoxColumn"
        '
        'DZipDataGridViewTextBoxColumn
        '
        Me.DZipDataGridViewTextBoxColumn.DataPropertyName = "DZip"
        Me.DZipDataGridViewTextBoxColumn.HeaderText = "DZip"
        Me.DZipDataGridViewTextBoxColumn.Name = "DZipDataGridViewTextBoxColumn"
        '
        'DYrFirstDataGridViewTextBoxColumn
        '
        Me.DYrFirstDataGridViewTextBoxColumn.DataPropertyName = "DYrFirst"
        Me.DYrFirstDataGridViewTextBoxColumn.HeaderText = "DYrFirst"
        Me.DYrFirstDataGridViewTextBoxColumn.Name = "DYrFirstDataGridViewTextBoxColumn"
        '
        'DContactDataGridViewTextBoxColumn
        '
        Me.DContactDataGridViewTextBoxColumn.DataPropertyName = "DContact"
        Me.DContactDataGridViewTextBoxColumn.HeaderText = "DContact"
        Me.DContactDataGridViewTextBoxColumn.Name = "DContactDataGridViewTextBoxColumn"
        '
        'DonorBindingSource
        '
        Me.DonorBindingSource.DataMember = "Donor"
        Me.DonorBindingSource.DataSource = Me.DonorDBDataSet
        '
        'DonorDBDataSet
        '
        Me.DonorDBDataSet.DataSetName = "DonorDBDataSet"
        Me.DonorDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DonorTableAdapter
        '
        Me.DonorTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.DonorTableAdapter = Me.DonorTableAdapter
        Me.TableAdapterManager.UpdateOrder = filterTest.DonorDBDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'AllToolStrip
        '
        Me.AllToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AllToolStripButton})
        Me.AllToolStrip.Location = New System.Drawing.Point(0, 0)
        Me.AllToolStrip.Name = "AllToolStrip"
        Me.AllToolStrip.Size = New System.Drawing.Size(416, 25)
        Me.AllToolStrip.TabIndex = 2
        Me.AllToolStrip.Text = "AllToolStrip"
        '
        'AllToolStripButton
        '
        Me.AllToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.AllToolStripButton.Name = "AllToolStripButton"
        Me.AllToolStripButton.Size = New System.Drawing.Size(25, 22)
        Me.AllToolStripButton.Text = "All"
        '
        'ZipToolStrip
        '
        Me.ZipToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ZipToolStripButton})
        Me.ZipToolStrip.Location = New System.Drawing.Point(0, 25)
        Me.ZipToolStrip.Name = "ZipToolStrip"
        Me.ZipToolStrip.Size = New System.Drawing.Size(416, 25)
        Me.ZipToolStrip.TabIndex = 3
        Me.ZipToolStrip.Text = "ZipToolStrip"
        '
        'ZipToolStripButton
        '
        Me.ZipToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.ZipToolStripButton.Name = "ZipToolStripButton"
        Me.ZipToolStripButton.Size = New System.Drawing.Size(28, 22)
        Me.ZipToolStripButton.Text = "Zip"
        '
        'CheckedListBox1
        '
        Me.CheckedListBox1.FormattingEnabled = True
        Me.CheckedListBox1.Location = New System.Drawing.Point(222, 194)
        Me.CheckedListBox1.Name = "CheckedListBox1"
        Me.CheckedListBox1.Size = New System.Drawing.Size(8, 4)
        Me.CheckedListBox1.TabIndex = 6
        '
        'YearFirstToolStrip
        '
        Me.YearFirstToolStrip.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.YearFirstToolStripButton})
        Me.YearFirstToolStrip.Location = New System.Drawing.Point(0, 50)
        Me.YearFirstToolStrip.Name = "YearFirstToolStrip"
        Me.YearFirstToolStrip.Size = New System.Drawing.Size(416, 25)
        Me.YearFirstToolStrip.TabIndex = 7
        Me.YearFirstToolStrip.Text = "YearFirstToolStrip"
        '
        'YearFirstToolStripButton
        '
        Me.YearFirstToolStripButton.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Text
        Me.YearFirstToolStripButton.Name = "YearFirstToolStripButton"
        Me.YearFirstToolStripButton.Size = New System.Drawing.Size(56, 22)
        Me.YearFirstToolStripButton.Text = "YearFirst"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(416, 563)
        Me.Controls.Add(Me.YearFirstToolStrip)
        Me.Controls.Add(Me.CheckedListBox1)
        Me.Controls.Add(Me.ZipToolStrip)
        Me.Controls.Add(Me.AllToolStrip)
        Me.Controls.Add(Me.DataGridView1)
        Me.Name = "Form1"
        Me.Text = "Form1"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DonorBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DonorDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.AllToolStrip.ResumeLayout(False)
        Me.AllToolStrip.PerformLayout()
        Me.ZipToolStrip.ResumeLayout(False)
        Me.ZipToolStrip.PerformLayout()
        Me.YearFirstToolStrip.ResumeLayout(False)
        Me.YearFirstToolStrip.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents DonorDBDataSet As filterTest.DonorDBDataSet
    Friend WithEvents DonorBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DonorTableAdapter As filterTest.DonorDBDataSetTableAdapters.DonorTableAdapter
    Friend WithEvents TableAdapterManager As filterTest.DonorDBDataSetTableAdapters.TableAdapterManager
    Friend WithEvents DIdnoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DNameDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DStAdrDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DCityDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DStateDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DZipDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DYrFirstDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DContactDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents AllToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents AllToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents ZipToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents ZipToolStripButton As System.Windows.Forms.ToolStripButton
    Friend WithEvents CheckedListBox1 As System.Windows.Forms.CheckedListBox
    Friend WithEvents YearFirstToolStrip As System.Windows.Forms.ToolStrip
    Friend WithEvents YearFirstToolStripButton As System.Windows.Forms.ToolStripButton

End Class
