' Stand-in for WMI on the monitored mail servers, which can't be had here (Mono's System.Management
' is not implemented). Each server is a folder in the data folder that WMI_DATA_DIR names (./wmi
' where it is unset); the instances of a class are <server>/<Class>.csv, whose first line holds the
' property names and each further line one instance. Only what Form1 calls is here.

Public Enum ImpersonationLevel
    Impersonate
End Enum

Public Enum AuthenticationLevel
    PacketPrivacy
End Enum

Public Class ConnectionOptions
    Public Property Impersonation As ImpersonationLevel
    Public Property Authentication As AuthenticationLevel
End Class

Public Class ManagementScope
    Public ReadOnly Property Path As String

    Public Sub New(ByVal path As String, ByVal options As ConnectionOptions)
        Me.Path = path
    End Sub

    Public Sub Connect()
        ServerFolder(Path)
    End Sub

    ''' <summary>
    ''' The data folder of the server that a path such as \\server\root\cimv2 names; throws, as
    ''' WMI does for a server it cannot reach, when there is none.
    ''' </summary>
    Friend Shared Function ServerFolder(ByVal scopePath As String) As String
        Dim server As String = scopePath.TrimStart("\"c).Split("\"c)(0)
        Dim folder As String = System.IO.Path.Combine(If(Environment.GetEnvironmentVariable("WMI_DATA_DIR"), "wmi"), server)
        If server = "" OrElse Not Directory.Exists(folder) Then
            Throw New System.Runtime.InteropServices.COMException("The RPC server is unavailable: " & server)
        End If
        Return folder
    End Function
End Class

Public Class ManagementObjectSearcher
    Private ReadOnly scopePath As String
    Private ReadOnly query As String

    Public Sub New(ByVal scopePath As String, ByVal query As String)
        Me.scopePath = scopePath
        Me.query = query
    End Sub

    ''' <summary>
    ''' Runs a WQL query of the form Select a, b From Class [Where property > number] on the
    ''' server's instances of that class.
    ''' </summary>
    Public Function [Get]() As ManagementObjectCollection
        Dim folder As String = ManagementScope.ServerFolder(scopePath)
        Dim parts As Match = Regex.Match(query, "^\s*Select\s+(.+?)\s+From\s+(\w+)(?:\s+Where\s+(\w+)\s*>\s*(-?\d+))?\s*$", RegexOptions.IgnoreCase)
        If Not parts.Success Then
            Throw New ArgumentException("Invalid query: " & query)
        End If
        Dim lines As String() = File.ReadAllLines(System.IO.Path.Combine(folder, parts.Groups(2).Value & ".csv"))
        Dim names As String() = Array.ConvertAll(lines(0).Split(","c), Function(name) name.Trim())
        Dim result As New ManagementObjectCollection
        For Each line As String In lines.Skip(1)
            If line.Trim() = "" Then Continue For
            Dim instance As New ManagementObject
            Dim values As String() = line.Split(","c)
            For i As Integer = 0 To names.Length - 1
                Dim text As String = values(i).Trim()
                Dim number As Long
                instance.properties(names(i)) = If(Long.TryParse(text, number), CObj(number), text)
            Next
            If parts.Groups(3).Success AndAlso Not instance.GetPropertyValue(parts.Groups(3).Value) > CLng(parts.Groups(4).Value) Then Continue For
            Dim selected As New ManagementObject
            For Each name As String In parts.Groups(1).Value.Split(","c)
                selected.properties(name.Trim()) = instance.GetPropertyValue(name.Trim())
            Next
            result.Add(selected)
        Next
        Return result
    End Function
End Class

Public Class ManagementObjectCollection
    Inherits List(Of ManagementObject)
End Class

Public Class ManagementObject
    Friend ReadOnly properties As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)

    Public Function GetPropertyValue(ByVal propertyName As String) As Object
        Return properties(propertyName)
    End Function
End Class
