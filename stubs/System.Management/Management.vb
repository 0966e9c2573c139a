' A stand-in for WMI's System.Management, which Mono does not implement: it answers the class
' Win32_OperatingSystem with one instance that describes this machine, through the members that
' the About window calls.

Public Class PropertyData
    Public ReadOnly Property Name As String
    Public ReadOnly Property Value As Object

    Friend Sub New(name As String, value As Object)
        Me.Name = name
        Me.Value = value
    End Sub
End Class

Public Class ManagementObject
    Public ReadOnly Property Properties As New List(Of PropertyData)

    Default Public ReadOnly Property Item(propertyName As String) As Object
        Get
            ' A name that is not in the list makes First throw InvalidOperationException here,
            ' whereas System.Management signals a missing property with a ManagementException.
            Return Properties.First(Function(p) p.Name = propertyName).Value
        End Get
    End Property
End Class

Public Class ManagementObjectCollection
    Inherits List(Of ManagementObject)
    Implements IDisposable

    Public Sub Dispose() Implements IDisposable.Dispose
    End Sub
End Class

Public Class ManagementClass
    Private ReadOnly path As String

    Public Sub New(path As String)
        Me.path = path
    End Sub

    Public Function GetInstances() As ManagementObjectCollection
        Return Wmi.Instances(path.Substring(path.LastIndexOf(":"c) + 1))
    End Function

    Public Sub Dispose()
    End Sub
End Class

Public Class ManagementObjectSearcher
    Implements IDisposable
    Private ReadOnly query As String

    Public Sub New(query As String)
        Me.query = query
    End Sub

    Public Function [Get]() As ManagementObjectCollection
        Return Wmi.Instances(Text.RegularExpressions.Regex.Match(query, "\bFROM\s+(\w+)", Text.RegularExpressions.RegexOptions.IgnoreCase).Groups(1).Value)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
    End Sub
End Class

Public NotInheritable Class ManagementDateTimeConverter
    Private Const DmtfFormat As String = "yyyyMMddHHmmss.ffffff"

    ''' <summary>Parses a DMTF date, "yyyyMMddHHmmss.ffffff" and the UTC offset in minutes, into local time.</summary>
    Public Shared Function ToDateTime(dmtfDate As String) As Date
        Dim clock = Date.ParseExact(dmtfDate.Substring(0, 21), DmtfFormat, Globalization.CultureInfo.InvariantCulture)
        Dim offsetMinutes = Integer.Parse(dmtfDate.Substring(21), Globalization.CultureInfo.InvariantCulture)
        Return Date.SpecifyKind(clock.AddMinutes(-offsetMinutes), DateTimeKind.Utc).ToLocalTime()
    End Function

    Friend Shared Function ToDmtfDateTime(localTime As Date) As String
        Dim offsetMinutes = CInt(TimeZoneInfo.Local.GetUtcOffset(localTime).TotalMinutes)
        Return localTime.ToString(DmtfFormat, Globalization.CultureInfo.InvariantCulture) &
            If(offsetMinutes < 0, "-", "+") & Math.Abs(offsetMinutes).ToString("000")
    End Function
End Class

Friend Module Wmi
    ''' <summary>The instances of a WMI class; only Win32_OperatingSystem is known.</summary>
    Friend Function Instances(className As String) As ManagementObjectCollection
        ' Only Win32_OperatingSystem is answered, with just two properties, while
        ' System.Management queries WMI for the instances of any class.
        If Not String.Equals(className, "Win32_OperatingSystem", StringComparison.OrdinalIgnoreCase) Then
            Throw New ArgumentException("Invalid class: " & className)
        End If
        Dim os As New ManagementObject()
        os.Properties.Add(New PropertyData("OSArchitecture", If(Environment.Is64BitOperatingSystem, "64-bit", "32-bit")))
        ' The machine's identity is written when the system is installed.
        os.Properties.Add(New PropertyData("InstallDate", ManagementDateTimeConverter.ToDmtfDateTime(IO.File.GetLastWriteTime("/etc/machine-id"))))
        Return New ManagementObjectCollection From {os}
    End Function
End Module
