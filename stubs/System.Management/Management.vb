' Stand-in for System.Management (WMI is a Windows service, and Mono's System.Management throws
' NotImplementedException). It answers the queries the program's WMI class makes from this
' machine's own data: Win32_OperatingSystem (Version, WindowsDirectory) and
' Win32_ComputerSystem (Manufacturer). A query for any other class answers no object.
Namespace System.Management

    Public Class ManagementObjectSearcher
        Private ReadOnly WmiClass As String

        ''' <summary>
        ''' Takes a query of the form "SELECT ... FROM class".
        ''' </summary>
        Public Sub New(ByVal queryString As String)
            Dim Words() As String = queryString.Split(New Char() {" "c}, StringSplitOptions.RemoveEmptyEntries)
            WmiClass = Words(Words.Length - 1)
        End Sub

        Public Function [Get]() As ManagementObjectCollection
            Dim Found As New ManagementObjectCollection
            Select Case WmiClass.ToLowerInvariant()
                Case "win32_operatingsystem"
                    Dim Item As New ManagementObject
                    Item.Values("Version") = File.ReadAllText("/proc/sys/kernel/osrelease").Trim()
                    Item.Values("WindowsDirectory") = "/usr"
                    Found.Add(Item)
                Case "win32_computersystem"
                    Dim Item As New ManagementObject
                    Const VendorFile As String = "/sys/class/dmi/id/sys_vendor"
                    If File.Exists(VendorFile) Then Item.Values("Manufacturer") = File.ReadAllText(VendorFile).Trim()
                    Found.Add(Item)
            End Select
            Return Found
        End Function
    End Class

    Public Class ManagementObjectCollection
        Inherits List(Of ManagementObject)
    End Class

    Public Class ManagementObject
        Friend ReadOnly Values As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)

        ''' <summary>
        ''' The value of a property by its name; Nothing where this machine has none.
        ''' </summary>
        Default Public ReadOnly Property Item(ByVal propertyName As String) As Object
            Get
                Dim Value As Object = Nothing
                Values.TryGetValue(propertyName, Value)
                Return Value
            End Get
        End Property
    End Class
End Namespace
