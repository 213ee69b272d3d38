' Shared connection string, connection, table queries and data adapters for a donor database; the
' Donation adapter and its command builder start unset so a form can attach them before filling.
Option Strict Off
Option Explicit On

Imports System.Data.OleDb

Module LoadMod
    Public currpath As String = Environment.CurrentDirectory
    ''' <summary>
    ''' The database path is fixed from the working directory when the module first loads.
    ''' </summary>
    Public connStr As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source = " & currpath & "\donor.mdb"
    Public connDonor As OleDbConnection = New OleDbConnection(connStr)
    Public sqlStrDonor As String = "Select * from Donor2000"
    Public sqlStrDonation As String = "Select * from Donation2000"
    Public sqlStrDrive As String = "Select * from Drive2000"
    Public dataAdapterDonor As OleDbDataAdapter = New OleDbDataAdapter(sqlStrDonor, connDonor)
    Public dataAdapterDrive As OleDbDataAdapter = New OleDbDataAdapter(sqlStrDrive, connDonor)
    Public dataAdapterDonation As OleDbDataAdapter = New OleDbDataAdapter()
    Public commandbuilderDonation As OleDbCommandBuilder

End Module
