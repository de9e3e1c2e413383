''' <summary>
''' When the form loads, fills the dataset's pay table from the database through its table adapter.
''' </summary>
Public Class Form1
    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.PayTableAdapter.Fill(Me.BasicPayDataSet.pay)

    End Sub
End Class
