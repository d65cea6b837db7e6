Imports System.IO
Imports System.Management
Imports Mono.Data.Sqlite

''' <summary>
''' The database mdb.mdb beside the program, opened through the Jet stand-in. New SQL passes its
''' values as ? placeholders in the trailing values.
''' </summary>
Module modData

    Private Function NewCommand(ByVal sql As String, ByVal values() As Object) As SqliteCommand
        Dim command As New SqliteCommand(Jet.JetEngine.ToSqlite(sql), Jet.JetEngine.Open(Path.Combine(Application.StartupPath, "mdb.mdb")))
        For Each value As Object In values
            command.Parameters.Add(New SqliteParameter With {.Value = value})
        Next
        Return command
    End Function

    Public Function GetDataFromTable(ByVal sql As String, ByVal ParamArray values() As Object) As DataTable
        Using command As SqliteCommand = NewCommand(sql, values), connection As SqliteConnection = command.Connection
            Dim table As New DataTable
            Call New SqliteDataAdapter(command).Fill(table)
            Return table
        End Using
    End Function

    ''' <summary>Runs an INSERT, UPDATE or DELETE; with withImage the bytes (NULL when Nothing) bind to @strImage1.</summary>
    Public Function DoCommand(ByVal sql As String, ByVal image As Byte(), ByVal withImage As Boolean, ByVal ParamArray values() As Object) As Integer
        Using command As SqliteCommand = NewCommand(sql, values), connection As SqliteConnection = command.Connection
            If withImage Then command.Parameters.AddWithValue("@strImage1", If(image Is Nothing, CObj(DBNull.Value), image))
            Return command.ExecuteNonQuery()
        End Using
    End Function

    ''' <summary>The system drive's volume serial number, through WMI.</summary>
    Public Function GetDriveSerialNumber() As String
        Dim disk As New ManagementObject("Win32_LogicalDisk.DeviceID=""C:""")
        disk.Get()
        Return disk("VolumeSerialNumber").ToString()
    End Function

End Module
