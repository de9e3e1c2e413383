Public Class Form1
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' ClearBeforeFill is set, so this replaces any Drive rows already loaded.
        Me.DriveTableAdapter.Fill(Me.DonorDBDataSet.Drive)

    End Sub
End Class
