Option Strict On
Option Explicit On

'The typed DataSet over the basicPay database (PostgreSQL, see ../../db/basicPay.sql), with the
'members that Form1 uses.
Partial Public Class basicPayDataSet
    Inherits Global.System.Data.DataSet

    Public Sub New()
        Me.DataSetName = "basicPayDataSet"
        Dim table As New Global.System.Data.DataTable("pay")
        table.Columns.Add("idno", GetType(String))
        table.Columns.Add("nam", GetType(String))
        table.Columns.Add("paycode", GetType(String))
        table.Columns.Add("payperhr", GetType(Decimal))
        table.Columns.Add("hours", GetType(Decimal))
        table.Columns.Add("salary", GetType(Decimal))
        Me.Tables.Add(table)
    End Sub

    Public ReadOnly Property pay() As Global.System.Data.DataTable
        Get
            Return Me.Tables("pay")
        End Get
    End Property
End Class

Namespace basicPayDataSetTableAdapters

    Partial Public Class payTableAdapter
        Inherits Global.System.ComponentModel.Component

        Public Property ClearBeforeFill() As Boolean = True

        Public Function Fill(ByVal dataTable As Global.System.Data.DataTable) As Integer
            If Me.ClearBeforeFill Then
                dataTable.Clear()
            End If
            Using adapter As New Global.Npgsql.NpgsqlDataAdapter("SELECT idno, nam, paycode, payperhr, hours, salary FROM pay", My.MySettings.Default.basicPayConnectionString)
                Return adapter.Fill(dataTable)
            End Using
        End Function
    End Class

    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component

        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
        End Enum

        Public Property UpdateOrder() As UpdateOrderOption

        Public Property BackupDataSetBeforeUpdate() As Boolean

        Public Property payTableAdapter() As payTableAdapter
    End Class
End Namespace
