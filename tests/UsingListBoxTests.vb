''' <summary>
''' Checks the usingListBox form against the pay table of the basicPay database. The constructor
''' clears rows whose idno starts with "T" and inserts T1 "Test Abel" and T2 "Test Baker", which
''' Dispose removes again. One fact reads the list box's shown names and the other picks a name and
''' reads the six text boxes.
''' </summary>
Public Class UsingListBoxTests
    Implements IDisposable

    Public Sub New()
        Dispose()
        Db.Run(Db.BasicPay, "INSERT INTO pay VALUES (@p0, @p1, @p2, @p3, @p4, @p5), (@p6, @p7, @p8, @p9, @p10, @p11)",
               "T1", "Test Abel", "A", 10.5D, 40D, 420D, "T2", "Test Baker", "B", 12.25D, 8D, 98D)
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Db.Run(Db.BasicPay, "DELETE FROM pay WHERE idno LIKE 'T%'")
    End Sub

    <Fact>
    Public Sub StartListsTheNameOfEveryPayRow()
        Using form = Db.Open(New usingListBox.Form1())
            ' GetItemText gives the text the list box shows for each item rather than the bound
            ' item object.
            Dim names = form.ListBox1.Items.Cast(Of Object)().Select(Function(item) form.ListBox1.GetItemText(item)).ToList()
            ' PostgreSQL returns count(*) as a 64-bit integer, hence CLng.
            Assert.Equal(CLng(Db.Run(Db.BasicPay, "SELECT count(*) FROM pay")), names.Count)
            Assert.Contains("Test Abel", names)
            Assert.Contains("Test Baker", names)
        End Using
    End Sub

    <Fact>
    Public Sub ChoosingANameShowsThatRow()
        Using form = Db.Open(New usingListBox.Form1())
            form.ListBox1.SelectedIndex = form.ListBox1.FindStringExact("Test Baker")
            ' Lets the selection change reach the bound text boxes before they are read.
            Application.DoEvents()
            Dim shown = {form.IdnoTextBox, form.NamTextBox, form.PaycodeTextBox, form.PayperhrTextBox, form.HoursTextBox, form.SalaryTextBox}.Select(Function(box) box.Text)
            ' The inserted 8 and 98 are expected back as "8.00" and "98.00".
            Assert.Equal({"T2", "Test Baker", "B", "12.25", "8.00", "98.00"}, shown)
        End Using
    End Sub
End Class
