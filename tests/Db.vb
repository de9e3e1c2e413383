Imports System.Configuration
Imports System.Reflection
Imports Npgsql

'The forms run one at a time on the test thread, each over the same two databases.
<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Friend Module Db

    Friend ReadOnly DonorDB As String = ConfigurationManager.ConnectionStrings("DonorDB").ConnectionString
    Friend ReadOnly BasicPay As String = ConfigurationManager.ConnectionStrings("basicPay").ConnectionString

    Sub New()
        'The test host has no entry assembly, so Mono's settings provider reads no .config of
        'ours there: each part gets its connection string here instead.
        filterTest.My.MySettings.Default("DonorDBConnectionString") = DonorDB
        SQL1.My.MySettings.Default("DonorDBConnectionString") = DonorDB
        testInsert.My.MySettings.Default("DonorDBConnectionString") = DonorDB
        usingListBox.My.MySettings.Default("basicPayConnectionString") = BasicPay
    End Sub

    'Runs SQL whose values @p0, @p1, ... are given in order; returns the first column of the first row.
    Friend Function Run(connection As String, sql As String, ParamArray values() As Object) As Object
        Using conn As New NpgsqlConnection(connection), command As New NpgsqlCommand(sql, conn)
            For i = 0 To values.Length - 1
                command.Parameters.AddWithValue("p" & i, values(i))
            Next
            conn.Open()
            Return command.ExecuteScalar()
        End Using
    End Function

    'Shows the form as the program does, so its Load handler runs.
    Friend Function Open(Of T As Form)(form As T) As T
        form.Show()
        Application.DoEvents()
        Return form
    End Function

    'Clicks and closes the message box that the click shows, returning its text ("" where none shows);
    'Mono's message box keeps its text in the internal property UIAMessage.
    Friend Function ClickForMessage(click As Action) As String
        Dim text = ""
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick,
                Sub()
                    For Each box As Form In Application.OpenForms
                        If box.Modal Then
                            text = CStr(box.GetType().GetProperty("UIAMessage", BindingFlags.Instance Or BindingFlags.NonPublic).GetValue(box))
                            box.Close()
                            Exit For
                        End If
                    Next
                End Sub
            timer.Start()
            click()
        End Using
        Return text
    End Function

    'The values of one column of the grid's rows.
    Friend Function Column(grid As DataGridView, name As String) As List(Of String)
        Return grid.Rows.Cast(Of DataGridViewRow)().Select(Function(row) Convert.ToString(row.Cells(name).Value)).ToList()
    End Function
End Module
