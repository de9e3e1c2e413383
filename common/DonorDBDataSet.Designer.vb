Option Strict On
Option Explicit On

'The typed DataSet over the DonorDB database (PostgreSQL, see ../db/DonorDB.sql), with the
'members that the forms of 001_filterTest, 002_SQL1 and 003_testInsert use. Each of them
'compiles this file, so its RootNamespace places the classes.
Partial Public Class DonorDBDataSet
    Inherits Global.System.Data.DataSet

    Public Sub New()
        Me.DataSetName = "DonorDBDataSet"
        Dim donor As New Global.System.Data.DataTable("Donor")
        donor.Columns.Add("DIdno", GetType(String))
        donor.Columns.Add("DName", GetType(String))
        donor.Columns.Add("DStAdr", GetType(String))
        donor.Columns.Add("DCity", GetType(String))
        donor.Columns.Add("DState", GetType(String))
        donor.Columns.Add("DZip", GetType(String))
        donor.Columns.Add("DYrFirst", GetType(Integer))
        donor.Columns.Add("DContact", GetType(String))
        Me.Tables.Add(donor)
        Dim drive As New Global.System.Data.DataTable("Drive")
        drive.Columns.Add("DDriveNo", GetType(String))
        drive.Columns.Add("DIdno", GetType(String))
        'The date picker bound to it can show no null: a new Drive row starts dated the day it is made.
        drive.Columns.Add("DDateCont", GetType(Date))
        AddHandler drive.TableNewRow, Sub(sender, e) e.Row("DDateCont") = Date.Today
        Me.Tables.Add(drive)
        Me.Tables.Add(New DonationDataTable())
    End Sub

    Public ReadOnly Property Donor() As Global.System.Data.DataTable
        Get
            Return Me.Tables("Donor")
        End Get
    End Property

    Public ReadOnly Property Drive() As Global.System.Data.DataTable
        Get
            Return Me.Tables("Drive")
        End Get
    End Property

    Public ReadOnly Property Donation() As DonationDataTable
        Get
            Return CType(Me.Tables("Donation"), DonationDataTable)
        End Get
    End Property

    Partial Public Class DonationDataTable
        Inherits Global.System.Data.DataTable

        Public Sub New()
            MyBase.New("Donation")
            Me.Columns.Add("DIdno", GetType(String))
            Me.Columns.Add("DDriveNo", GetType(String))
            Me.Columns.Add("DDateCont", GetType(Date))
            Me.Columns.Add("DAmtCont", GetType(Decimal))
        End Sub

        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(DonationRow)
        End Function

        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New DonationRow(builder)
        End Function
    End Class

    Partial Public Class DonationRow
        Inherits Global.System.Data.DataRow

        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub

        Public ReadOnly Property DAmtCont() As Decimal
            Get
                Return CType(Me("DAmtCont"), Decimal)
            End Get
        End Property
    End Class
End Class

Namespace DonorDBDataSetTableAdapters

    Friend Module DonorDB

        'Runs a prepared query into the table, first emptying it when clear is set.
        Friend Function Fill(ByVal dataTable As Global.System.Data.DataTable, ByVal clear As Boolean, ByVal query As String) As Integer
            If clear Then
                dataTable.Clear()
            End If
            Using adapter As New Global.Npgsql.NpgsqlDataAdapter(query, My.MySettings.Default.DonorDBConnectionString)
                Return adapter.Fill(dataTable)
            End Using
        End Function
    End Module

    Partial Public Class DonorTableAdapter
        Inherits Global.System.ComponentModel.Component

        Private Const AllDonors As String = "SELECT didno, dname, dstadr, dcity, dstate, dzip, dyrfirst, dcontact FROM donor"
        Private Const FirstYear As String = AllDonors & " WHERE dyrfirst = 2010"

        Public Property ClearBeforeFill() As Boolean = True

        Public Function Fill(ByVal dataTable As Global.System.Data.DataTable) As Integer
            Return DonorDB.Fill(dataTable, Me.ClearBeforeFill, AllDonors)
        End Function

        Public Function FillBy(ByVal dataTable As Global.System.Data.DataTable) As Integer
            Return DonorDB.Fill(dataTable, Me.ClearBeforeFill, AllDonors)
        End Function

        Public Function All(ByVal dataTable As Global.System.Data.DataTable) As Integer
            Return DonorDB.Fill(dataTable, Me.ClearBeforeFill, AllDonors)
        End Function

        Public Function Zip(ByVal dataTable As Global.System.Data.DataTable) As Integer
            Return DonorDB.Fill(dataTable, Me.ClearBeforeFill, AllDonors & " WHERE dzip = '02720'")
        End Function

        Public Function YearFirst(ByVal dataTable As Global.System.Data.DataTable) As Integer
            Return DonorDB.Fill(dataTable, Me.ClearBeforeFill, FirstYear)
        End Function

        Public Function Year(ByVal dataTable As Global.System.Data.DataTable) As Integer
            Return DonorDB.Fill(dataTable, Me.ClearBeforeFill, FirstYear)
        End Function

        Public Function Year1(ByVal dataTable As Global.System.Data.DataTable) As Integer
            Return DonorDB.Fill(dataTable, Me.ClearBeforeFill, FirstYear)
        End Function
    End Class

    Partial Public Class DriveTableAdapter
        Inherits Global.System.ComponentModel.Component

        Public Property ClearBeforeFill() As Boolean = True

        Public Function Fill(ByVal dataTable As Global.System.Data.DataTable) As Integer
            Return DonorDB.Fill(dataTable, Me.ClearBeforeFill, "SELECT ddriveno, didno, ddatecont FROM drive")
        End Function
    End Class

    Partial Public Class DonationTableAdapter
        Inherits Global.System.ComponentModel.Component

        Public Property ClearBeforeFill() As Boolean = True

        Public Function Fill(ByVal dataTable As DonorDBDataSet.DonationDataTable) As Integer
            Return DonorDB.Fill(dataTable, Me.ClearBeforeFill, "SELECT didno, ddriveno, ddatecont, damtcont FROM donation")
        End Function

        Public Function Insert(ByVal DIdno As String, ByVal DDriveNo As String, ByVal DDateCont As Date, ByVal DAmtCont As Decimal) As Integer
            Using connection As New Global.Npgsql.NpgsqlConnection(My.MySettings.Default.DonorDBConnectionString),
                  command As New Global.Npgsql.NpgsqlCommand("INSERT INTO donation (didno, ddriveno, ddatecont, damtcont) VALUES (@DIdno, @DDriveNo, @DDateCont, @DAmtCont)", connection)
                command.Parameters.AddWithValue("DIdno", DIdno)
                command.Parameters.AddWithValue("DDriveNo", DDriveNo)
                command.Parameters.AddWithValue("DDateCont", DDateCont)
                command.Parameters.AddWithValue("DAmtCont", DAmtCont)
                connection.Open()
                Return command.ExecuteNonQuery()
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

        Public Property Connection() As Global.Npgsql.NpgsqlConnection

        Public Property DonorTableAdapter() As DonorTableAdapter

        Public Property DonationTableAdapter() As DonationTableAdapter
    End Class
End Namespace
