''' <summary>
''' Exercises the testInsert form against the donation table. The constructor clears rows whose
''' didno starts with "T" and inserts donation T1, and Dispose clears them again. Each fact types
''' values through Type, clicks a button and checks the grid, the table or the total box. The insert
''' facts go through ClickForMessage, which closes any message box and returns its text: "" when the
''' insert goes through, "Problem" when the date text does not convert.
''' </summary>
Public Class TestInsertTests
    Implements IDisposable

    Public Sub New()
        Dispose()
        Db.Run(Db.DonorDB, "INSERT INTO donation VALUES (@p0, @p1, @p2, @p3)", "T1", "D1", New Date(2024, 1, 2), 40.5D)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Db.Run(Db.DonorDB, "DELETE FROM donation WHERE didno LIKE 'T%'")
    End Sub

    Private Shared Function DonationCount() As Integer
        Return CInt(Db.Run(Db.DonorDB, "SELECT count(*) FROM donation"))
    End Function

    ''' <summary>
    ''' Always types donor T2 and drive D2, so a row added by a successful insert is removed by
    ''' Dispose's LIKE 'T%'.
    ''' </summary>
    Private Shared Sub Type(form As testInsert.Form1, dateText As String, amount As String)
        form.txtDIdno.Text = "T2"
        form.txtDDriveNo.Text = "D2"
        form.txtDDateCont.Text = dateText
        form.txtDAmtCont.Text = amount
    End Sub

    <Fact>
    Public Sub StartShowsEveryDonation()
        Using form = Db.Open(New testInsert.Form1())
            Dim ids = Db.Column(form.DataGridView1, "DIdno")
            Assert.Equal(DonationCount(), ids.Count)
            Assert.Contains("T1", ids)
        End Using
    End Sub

    <Fact>
    Public Sub InsertAddsTheTypedDonationAndTheGridShowsIt()
        Using form = Db.Open(New testInsert.Form1())
            Type(form, "2024-03-05", "12.34")
            Assert.Equal("", Db.ClickForMessage(AddressOf form.btnInsert.PerformClick))
            Assert.Equal(12.34D, Db.Run(Db.DonorDB, "SELECT damtcont FROM donation WHERE didno = @p0 AND ddriveno = @p1 AND ddatecont = @p2", "T2", "D2", New Date(2024, 3, 5)))
            Assert.Contains("T2", Db.Column(form.DataGridView1, "DIdno"))
        End Using
    End Sub

    <Fact>
    Public Sub InsertOfADateThatDoesNotConvertShowsProblemAndAddsNothing()
        Using form = Db.Open(New testInsert.Form1())
            Dim before = DonationCount()
            Type(form, "not a date", "12.34")
            Assert.Equal("Problem", Db.ClickForMessage(AddressOf form.btnInsert.PerformClick))
            ' An unchanged count shows the failed date conversion stops the click before any row
            ' is written.
            Assert.Equal(before, DonationCount())
        End Using
    End Sub

    <Fact>
    Public Sub TotalShowsTheSumOfTheLoadedAmountsAsCurrency()
        Using form = Db.Open(New testInsert.Form1())
            form.btnTotal.PerformClick()
            ' The sum covers every row of the table, so it matches only if the form totals every
            ' loaded amount; "c" formats in the current culture, so T1's 40.5 alone would read
            ' "$40.50" under en-US.
            Assert.Equal(CDec(Db.Run(Db.DonorDB, "SELECT sum(damtcont) FROM donation")).ToString("c"), form.txtTotal.Text)
        End Using
    End Sub
End Class
