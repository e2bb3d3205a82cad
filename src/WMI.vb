Imports System.Management

''' <summary>
''' Reads the details of this computer that SystemStatus needs through WMI.
''' </summary>
Public Class WMI

    Public ReadOnly Property WindowsDirectory() As String
        Get
            Return GetValue("Win32_OperatingSystem", "WindowsDirectory")
        End Get
    End Property

    Public ReadOnly Property Manufacturer() As String
        Get
            Return GetValue("Win32_ComputerSystem", "Manufacturer")
        End Get
    End Property

    Public ReadOnly Property OSVersion() As String
        Get
            Return GetValue("Win32_OperatingSystem", "Version")
        End Get
    End Property

    ''' <summary>
    ''' The value of the first object of the class, or "" when there is none.
    ''' </summary>
    Private Function GetValue(ByVal WmiClass As String, ByVal PropertyName As String) As String
        Dim Searcher As New ManagementObjectSearcher("SELECT " & PropertyName & " FROM " & WmiClass)
        For Each Item As ManagementObject In Searcher.Get()
            Return CStr(Item(PropertyName))
        Next
        Return ""
    End Function
End Class
