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
End Class
