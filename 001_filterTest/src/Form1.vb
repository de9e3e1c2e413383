''' <summary>
''' Loads donor records into the Donor table of the form's typed dataset, then lets toolbar buttons
''' refill that same table through different table-adapter queries. Each button handler passes
''' Me.DonorDBDataSet.Donor to one adapter method and shows any exception's message in a message
''' box.
''' </summary>
Public Class Form1

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Fills the table once at startup, before any button is used; unlike the button handlers,
        ' no Try block surrounds this call.
        Me.DonorTableAdapter.Fill(Me.DonorDBDataSet.Donor)

    End Sub

    Private Sub FillByToolStripButton_Click(sender As Object, e As EventArgs)
        Try
            Me.DonorTableAdapter.FillBy(Me.DonorDBDataSet.Donor)
        Catch ex As Exception
            ' Only the exception's message is shown, so the form stays open and another query can
            ' be tried.
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try

    End Sub

    Private Sub AllToolStripButton_Click(sender As Object, e As EventArgs) Handles AllToolStripButton.Click
        Try
            Me.DonorTableAdapter.All(Me.DonorDBDataSet.Donor)
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub ZipToolStripButton_Click(sender As Object, e As EventArgs) Handles ZipToolStripButton.Click
        Try
            Me.DonorTableAdapter.Zip(Me.DonorDBDataSet.Donor)
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub YearToolStripButton_Click(sender As Object, e As EventArgs)
        Try
            Me.DonorTableAdapter.Year(Me.DonorDBDataSet.Donor)
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub Year1ToolStripButton_Click(sender As Object, e As EventArgs)
        Try
            Me.DonorTableAdapter.Year1(Me.DonorDBDataSet.Donor)
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

    Private Sub YearFirstToolStripButton_Click(sender As Object, e As EventArgs) Handles YearFirstToolStripButton.Click
        Try
            ' Follows the same pattern as the other buttons; only the adapter query that fills the
            ' shared Donor table differs.
            Me.DonorTableAdapter.YearFirst(Me.DonorDBDataSet.Donor)
        Catch ex As Exception
            System.Windows.Forms.MessageBox.Show(ex.Message)
        End Try
    End Sub

End Class
