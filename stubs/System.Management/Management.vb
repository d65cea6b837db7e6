' Stands in for WMI (System.Management), which Mono does not implement: the system drive's
' volume serial number is answered from this machine's id (/etc/machine-id).
Namespace System.Management

    Public Class ObjectQuery
        Public Property QueryString As String
    End Class

    Public Class SelectQuery
        Inherits ObjectQuery

        Public Sub New(ByVal className As String)
            QueryString = "SELECT * FROM " & className
        End Sub
    End Class

    Public Class ManagementObjectSearcher
        Public Property Query As ObjectQuery

        Public Sub New(ByVal query As ObjectQuery)
            Me.Query = query
        End Sub
    End Class

    Public Class ManagementObject
        Private ReadOnly properties As New Collections.Generic.Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)

        Public Sub New()
        End Sub

        ''' <summary>
        ''' The path is ignored here, unlike WMI, where it selects the object; Get always reads
        ''' /etc/machine-id.
        ''' </summary>
        Public Sub New(ByVal path As String)
        End Sub

        Public Sub [Get]()
            Dim id As String = IO.File.ReadAllText("/etc/machine-id").Trim()
            properties("VolumeSerialNumber") = id.Substring(0, 8).ToUpperInvariant()
        End Sub

        Default Public ReadOnly Property Item(ByVal propertyName As String) As Object
            Get
                Return properties(propertyName)
            End Get
        End Property
    End Class

End Namespace
