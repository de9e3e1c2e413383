Imports System.Data
Imports System.Reflection

Public Class SQL1Tests
    Implements IDisposable

    Public Sub New()
        Dispose()
        ' Two marked drives make sure the table has at least two rows, which the navigator fact
        ' needs for rows(1) and rows(last - 1).
        Db.Run(Db.DonorDB, "INSERT INTO drive VALUES (@p0, @p1, @p2), (@p3, @p4, @p5)",
               "T1", "D1", New Date(2024, 1, 2), "T2", "D2", New Date(2024, 2, 3))
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        Db.Run(Db.DonorDB, "DELETE FROM drive WHERE ddriveno LIKE 'T%'")
    End Sub

    'Asserts that the three fields show the given Drive row.
    Private Shared Sub AssertShows(form As SQL1.Form1, row As DataRow)
        Assert.Equal({CStr(row("DDriveNo")), CStr(row("DIdno"))}, {form.DDriveNoTextBox.Text, form.DIdnoTextBox.Text})
        ' Only the date part is compared, since .Date drops the picker's time of day.
        Assert.Equal(CDate(row("DDateCont")), form.DDateContDateTimePicker.Value.Date)
    End Sub

    <Fact>
    Public Sub StartShowsTheFirstDriveAndTheCount()
        Using form = Db.Open(New SQL1.Form1())
            Dim count = CInt(Db.Run(Db.DonorDB, "SELECT count(*) FROM drive"))
            Assert.Equal("of " & count, form.BindingNavigatorCountItem.Text)
            Assert.Equal(count, form.DonorDBDataSet.Drive.Rows.Count)
            ' The navigator counts positions from 1 while Rows counts from 0, so position "1" is
            ' rows(0).
            Assert.Equal("1", form.BindingNavigatorPositionItem.Text)
            AssertShows(form, form.DonorDBDataSet.Drive.Rows(0))
        End Using
    End Sub

    <Fact>
    Public Sub TheNavigatorMovesThroughAddsAndDeletesRows()
        Using form = Db.Open(New SQL1.Form1())
            Dim rows = form.DonorDBDataSet.Drive.Rows
            Dim last = rows.Count - 1
            form.BindingNavigatorMoveLastItem.PerformClick()
            AssertShows(form, rows(last))
            form.BindingNavigatorMovePreviousItem.PerformClick()
            AssertShows(form, rows(last - 1))
            form.BindingNavigatorMoveFirstItem.PerformClick()
            AssertShows(form, rows(0))
            form.BindingNavigatorMoveNextItem.PerformClick()
            AssertShows(form, rows(1))
            form.BindingNavigatorPositionItem.Text = CStr(last)
            ' Setting the text alone does not move the navigator; it moves on Enter, raised here
            ' through the protected OnKeyDown. Position CStr(last) is row index last - 1: with 5
            ' rows, last is 4 and "4" shows rows(3).
            GetType(Control).GetMethod("OnKeyDown", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(form.BindingNavigatorPositionItem.TextBox, {New KeyEventArgs(Keys.Enter)})
            AssertShows(form, rows(last - 1))

            form.BindingNavigatorAddNewItem.PerformClick()
            ' The added row makes the count rows.Count + 1, that is last + 2, and becomes the
            ' current position.
            Assert.Equal("of " & (last + 2), form.BindingNavigatorCountItem.Text)
            Assert.Equal(CStr(last + 2), form.BindingNavigatorPositionItem.Text)
            Assert.Equal({"", ""}, {form.DDriveNoTextBox.Text, form.DIdnoTextBox.Text})
            Assert.Equal(Date.Today, form.DDateContDateTimePicker.Value.Date)
            form.BindingNavigatorDeleteItem.PerformClick()
            ' The first delete removes the added row and the second removes the last loaded row,
            ' so the count ends at last and the view falls back to rows(last - 1).
            form.BindingNavigatorDeleteItem.PerformClick()
            Assert.Equal("of " & last, form.BindingNavigatorCountItem.Text)
            AssertShows(form, rows(last - 1))
            ' The fact expects the save button to stay disabled after these edits.
            Assert.False(form.DriveBindingNavigatorSaveItem.Enabled)
        End Using
    End Sub
End Class
