Public Class Form1
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' ClearBeforeFill is set, so this replaces any Drive rows already loaded.
        Me.DriveTableAdapter.Fill(Me.DonorDBDataSet.Drive)

    End Sub

    Private Sub BindingNavigatorPositionItem_KeyDown(sender As Object, e As KeyEventArgs) Handles BindingNavigatorPositionItem.KeyDown
        ' Mono's BindingNavigator ignores a typed position; Enter moves to it, as the navigator does on .NET.
        Dim position As Integer
        If e.KeyCode = Keys.Enter AndAlso Integer.TryParse(Me.BindingNavigatorPositionItem.Text, position) Then
            Me.DriveBindingSource.Position = position - 1
        End If
    End Sub

    Private Sub DriveBindingSource_ListChanged(sender As Object, e As System.ComponentModel.ListChangedEventArgs) Handles DriveBindingSource.ListChanged
        ' Mono's BindingSource stays on the current row after Add new; this moves to the new row, as .NET does.
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded AndAlso CType(Me.DriveBindingSource(e.NewIndex), DataRowView).IsNew Then
            Me.DriveBindingSource.Position = e.NewIndex
        End If
    End Sub
End Class
