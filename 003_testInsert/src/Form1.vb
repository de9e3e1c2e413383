' Loads the Donation rows on startup, inserts a typed-in donation and reloads the table so it
' appears, and sums the loaded amounts into a currency total.
Option Strict On
Option Explicit On
Public Class Form1

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.DonationTableAdapter.Fill(Me.DonorDBDataSet.Donation)

    End Sub

    Private Sub btnInsert_Click(sender As Object, e As EventArgs) Handles btnInsert.Click
        ' If CDate or CDec can't convert the text, they throw before Insert runs, so only
        ' "Problem" is shown.
        Try
            'inserts row
            Me.DonationTableAdapter.Insert(Me.txtDIdno.Text, Me.txtDDriveNo.Text, CDate(Me.txtDDateCont.Text), CDec(Me.txtDAmtCont.Text))
            'disaplys changes...re-gathers data again
            Me.DonationTableAdapter.Fill(Me.DonorDBDataSet.Donation)
        Catch excpt As Exception
            MessageBox.Show("Problem")

        End Try

    End Sub

    Private Sub btnTotal_Click(sender As Object, e As EventArgs) Handles btnTotal.Click
        Dim recDonation As DonorDBDataSet.DonationRow
        Dim decTotal As Decimal
        decTotal = 0
        ' Sums only the rows last loaded by Fill.
        For Each recDonation In Me.DonorDBDataSet.Donation.Rows
            decTotal = decTotal + recDonation.DAmtCont
        Next
        ' "c" uses the current culture's currency format, e.g. 1250.5 shows as $1,250.50 in en-US.
        Me.txtTotal.Text = decTotal.ToString("c")

    End Sub
End Class
