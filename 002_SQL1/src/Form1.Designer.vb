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
        Dim DDriveNoLabel As System.Windows.Forms.Label
        Dim DIdnoLabel As System.Windows.Forms.Label
        Dim DDateContLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.DonorDBDataSet = New SQL1.DonorDBDataSet()
        Me.DriveBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DriveTableAdapter = New SQL1.DonorDBDataSetTableAdapters.DriveTableAdapter()
        Me.TableAdapterManager = New SQL1.DonorDBDataSetTableAdapters.TableAdapterManager()
        Me.DriveBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.DriveBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.DDriveNoTextBox = New System.Windows.Forms.TextBox()
        Me.DIdnoTextBox = New System.Windows.Forms.TextBox()
        Me.DDateContDateTimePicker = New System.Windows.Forms.DateTimePicker()
        DDriveNoLabel = New System.Windows.Forms.Label()
        DIdnoLabel = New System.Windows.Forms.Label()
        DDateContLabel = New System.Windows.Forms.Label()
        CType(Me.DonorDBDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DriveBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DriveBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.DriveBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'DonorDBDataSet
        '
        Me.DonorDBDataSet.DataSetName = "DonorDBDataSet"
        Me.DonorDBDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'DriveBindingSource
        '
        Me.DriveBindingSource.DataMember = "Drive"
        Me.DriveBindingSource.DataSource = Me.DonorDBDataSet
        '
        'DriveTableAdapter
        '
        Me.DriveTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.DonationTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = SQL1.DonorDBDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'DriveBindingNavigator
        '
        Me.DriveBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.DriveBindingNavigator.BindingSource = Me.DriveBindingSource
        Me.DriveBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.DriveBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.DriveBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.DriveBindingNavigatorSaveItem})
        Me.DriveBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.DriveBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.DriveBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.DriveBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.DriveBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.DriveBindingNavigator.Name = "DriveBindingNavigator"
        Me.DriveBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.DriveBindingNavigator.Size = New System.Drawing.Size(340, 25)
        Me.DriveBindingNavigator.TabIndex = 0
        Me.DriveBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = CType(resources.GetObject("BindingNavigatorMoveFirstItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMoveFirstItem.Text = "Move first"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = CType(resources.GetObject("BindingNavigatorMovePreviousItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorMovePreviousItem.Text = "Move previous"
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 25)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Current position"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 15)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Total number of items"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 6)
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = CType(resources.GetObject("BindingNavigatorMoveNextItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(23, 20)
        Me.BindingNavigatorMoveNextItem.Text = "Move next"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = CType(resources.GetObject("BindingNavigatorMoveLastItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(23, 20)
        Me.BindingNavigatorMoveLastItem.Text = "Move last"
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 6)
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = CType(resources.GetObject("BindingNavigatorAddNewItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(23, 22)
        Me.BindingNavigatorAddNewItem.Text = "Add new"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = CType(resources.GetObject("BindingNavigatorDeleteItem.Image"), System.Drawing.Image)
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(23, 20)
        Me.BindingNavigatorDeleteItem.Text = "Delete"
        '
        'DriveBindingNavigatorSaveItem
        '
        Me.DriveBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.DriveBindingNavigatorSaveItem.Enabled = False
        Me.DriveBindingNavigatorSaveItem.Image = CType(resources.GetObject("DriveBindingNavigatorSaveItem.Image"), System.Drawing.Image)
        Me.DriveBindingNavigatorSaveItem.Name = "DriveBindingNavigatorSaveItem"
        Me.DriveBindingNavigatorSaveItem.Size = New System.Drawing.Size(23, 20)
        Me.DriveBindingNavigatorSaveItem.Text = "Save Data"
        '
        'DDriveNoLabel
        '
        DDriveNoLabel.AutoSize = True
        DDriveNoLabel.Location = New System.Drawing.Point(34, 34)
        DDriveNoLabel.Name = "DDriveNoLabel"
        DDriveNoLabel.Size = New System.Drawing.Size(60, 13)
        DDriveNoLabel.TabIndex = 1
        DDriveNoLabel.Text = "DDrive No:"
        '
        'DDriveNoTextBox
        '
        Me.DDriveNoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DriveBindingSource, "DDriveNo", True))
        Me.DDriveNoTextBox.Location = New System.Drawing.Point(100, 31)
        Me.DDriveNoTextBox.Name = "DDriveNoTextBox"
        Me.DDriveNoTextBox.Size = New System.Drawing.Size(100, 20)
        Me.DDriveNoTextBox.TabIndex = 2
        '
        'DIdnoLabel
        '
        DIdnoLabel.AutoSize = True
        DIdnoLabel.Location = New System.Drawing.Point(34, 92)
        DIdnoLabel.Name = "DIdnoLabel"
        DIdnoLabel.Size = New System.Drawing.Size(39, 13)
        DIdnoLabel.TabIndex = 3
        DIdnoLabel.Text = "DIdno:"
        '
        'DIdnoTextBox
        '
        Me.DIdnoTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DriveBindingSource, "DIdno", True))
        Me.DIdnoTextBox.Location = New System.Drawing.Point(79, 89)
        Me.DIdnoTextBox.Name = "DIdnoTextBox"
        Me.DIdnoTextBox.Size = New System.Drawing.Size(100, 20)
        Me.DIdnoTextBox.TabIndex = 4
        '
        'DDateContLabel
        '
        DDateContLabel.AutoSize = True
        DDateContLabel.Location = New System.Drawing.Point(48, 145)
        DDateContLabel.Name = "DDateContLabel"
        DDateContLabel.Size = New System.Drawing.Size(66, 13)
        DDateContLabel.TabIndex = 5
        DDateContLabel.Text = "DDate Cont:"
        '
        'DDateContDateTimePicker
        '
        Me.DDateContDateTimePicker.DataBindings.Add(New System.Windows.Forms.Binding("Value", Me.DriveBindingSource, "DDateCont", True))
        Me.DDateContDateTimePicker.Location = New System.Drawing.Point(120, 141)
        Me.DDateContDateTimePicker.Name = "DDateContDateTimePicker"
        Me.DDateContDateTimePicker.Size = New System.Drawing.Size(200, 20)
        Me.DDateContDateTimePicker.TabIndex = 6
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(340, 262)
        Me.Controls.Add(DDateContLabel)
        Me.Controls.Add(Me.DDateContDateTimePicker)
        Me.Controls.Add(DIdnoLabel)
        Me.Controls.Add(Me.DIdnoTextBox)
        Me.Controls.Add(DDriveNoLabel)
        Me.Controls.Add(Me.DDriveNoTextBox)
        Me.Controls.Add(Me.DriveBindingNavigator)
        Me.Name = "Form1"
        Me.Text = "Form1"
        CType(Me.DonorDBDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DriveBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DriveBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.DriveBindingNavigator.ResumeLayout(False)
        Me.DriveBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DonorDBDataSet As SQL1.DonorDBDataSet
    Friend WithEvents DriveBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DriveTableAdapter As SQL1.DonorDBDataSetTableAdapters.DriveTableAdapter
    Friend WithEvents TableAdapterManager As SQL1.DonorDBDataSetTableAdapters.TableAdapterManager
    Friend WithEvents DriveBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents DriveBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents DDriveNoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DIdnoTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DDateContDateTimePicker As System.Windows.Forms.DateTimePicker

End Class
