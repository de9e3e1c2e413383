''' <summary>
''' Checks the filterTest form's donor grid against the DonorDB donor table. The constructor first
''' calls Dispose to clear rows whose didno starts with "T". It then inserts two marked donors: T1
''' in the Zip code with first year 1999, and T2 in zip 99999 with the YearFirst year. Each filter
''' therefore has one marked donor that passes it and one that does not. Dispose removes them again
''' after each fact, and each fact opens a fresh Form1 through Db.Open so its Load handler fills the
''' grid before any button is clicked.
''' </summary>
Public Class FilterTestTests
    Implements IDisposable

    'The zip code and first year that the Zip and YearFirst queries hold (see the README).
    Private Const Zip As String = "02720"
    ''' <summary>
    ''' Kept as text because the grid cells are compared as strings; the constructor turns it into
    ''' the integer 2010 with CInt for the insert.
    ''' </summary>
    Private Const YearFirst As String = "2010"

    Public Sub New()
        ' Clears rows left by an earlier run that ended before its Dispose, so the insert of T1
        ' and T2 starts from no marked rows.
        Dispose()
        Db.Run(Db.DonorDB, "INSERT INTO donor (didno, dname, dzip, dyrfirst) VALUES (@p0, @p1, @p2, @p3), (@p4, @p5, @p6, @p7)",
               "T1", "Zip Donor", Zip, 1999, "T2", "Year Donor", "99999", CInt(YearFirst))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Db.Run(Db.DonorDB, "DELETE FROM donor WHERE didno LIKE 'T%'")
    End Sub

    Private Shared Function DonorCount() As Integer
        Return CInt(Db.Run(Db.DonorDB, "SELECT count(*) FROM donor"))
    End Function

    <Fact>
    Public Sub StartShowsEveryDonor()
        Using form = Db.Open(New filterTest.Form1())
            Dim ids = Db.Column(form.DataGridView1, "DIdnoDataGridViewTextBoxColumn")
            ' Comparing with the full table count shows that every donor is in the grid, not just
            ' the two marked ones.
            Assert.Equal(DonorCount(), ids.Count)
            Assert.Contains("T1", ids)
            Assert.Contains("T2", ids)
        End Using
    End Sub

    <Fact>
    Public Sub AllReloadsEveryDonorInPlaceOfTheRowsShown()
        Using form = Db.Open(New filterTest.Form1())
            ' T3 goes in after Load has filled the grid, so it can appear only if All queries the
            ' table again; Dispose's LIKE 'T%' removes it too.
            Db.Run(Db.DonorDB, "INSERT INTO donor (didno, dname) VALUES (@p0, @p1)", "T3", "Late Donor")
            form.AllToolStripButton.PerformClick()
            Dim ids = Db.Column(form.DataGridView1, "DIdnoDataGridViewTextBoxColumn")
            Assert.Equal(DonorCount(), ids.Count)
            Assert.Contains("T3", ids)
        End Using
    End Sub

    <Fact>
    Public Sub ZipShowsOnlyTheDonorsOfItsZipCode()
        Using form = Db.Open(New filterTest.Form1())
            form.ZipToolStripButton.PerformClick()
            ' Assert.All passes on an empty list, so the next line checks that the filter shows at
            ' least T1.
            Assert.All(Db.Column(form.DataGridView1, "DZipDataGridViewTextBoxColumn"), Sub(zipShown) Assert.Equal(Zip, zipShown))
            Assert.Contains("T1", Db.Column(form.DataGridView1, "DIdnoDataGridViewTextBoxColumn"))
        End Using
    End Sub

    <Fact>
    Public Sub YearFirstShowsOnlyTheDonorsOfItsYear()
        Using form = Db.Open(New filterTest.Form1())
            form.YearFirstToolStripButton.PerformClick()
            Assert.All(Db.Column(form.DataGridView1, "DYrFirstDataGridViewTextBoxColumn"), Sub(yearShown) Assert.Equal(YearFirst, yearShown))
            Assert.Contains("T2", Db.Column(form.DataGridView1, "DIdnoDataGridViewTextBoxColumn"))
        End Using
    End Sub

    <Fact>
    Public Sub AQueryThatFailsShowsItsMessageAndTheWindowStaysOpen()
        Using form = Db.Open(New filterTest.Form1())
            ' With the table renamed, the Zip query fails with an error naming relation "donor";
            ' the Finally puts the name back even when the assertion fails, so later facts and
            ' Dispose find the table.
            Db.Run(Db.DonorDB, "ALTER TABLE donor RENAME TO donor_away")
            Try
                Assert.Contains("""donor"" does not exist", Db.ClickForMessage(AddressOf form.ZipToolStripButton.PerformClick))
            Finally
                Db.Run(Db.DonorDB, "ALTER TABLE donor_away RENAME TO donor")
            End Try
            ' The form still showing means the failure was handled as a message, not by closing
            ' the window.
            Assert.True(form.Visible)
        End Using
    End Sub
End Class
