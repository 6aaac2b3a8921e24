' Stand-in for System.Management (WMI), which Mono does not implement: answers the three queries
' MatrixModule1 makes with this machine's own values, read from Linux's /proc and /sys.
'   win32_logicaldisk.deviceid="C:"      VolumeSerialNumber  the root file system's device number
'   Win32_NetworkAdapterConfiguration    IPEnabled, MacAddress   one entry per network interface
'   Win32_Processor                      ProcessorId         the CPU signature from /proc/cpuinfo
Imports System.IO
Imports System.Text.RegularExpressions

Namespace Global.System.Management

    Public Class PropertyData
        Public Property Name As String
        Public Property Value As Object
    End Class

    Public Class PropertyDataCollection
        Inherits Collections.ObjectModel.KeyedCollection(Of String, PropertyData)

        Public Sub New()
            MyBase.New(StringComparer.OrdinalIgnoreCase)
        End Sub

        Protected Overrides Function GetKeyForItem(ByVal item As PropertyData) As String
            Return item.Name
        End Function

        Friend Sub SetValue(ByVal name As String, ByVal value As Object)
            If Contains(name) Then Remove(name)
            Add(New PropertyData With {.Name = name, .Value = value})
        End Sub
    End Class

    Public Class ManagementObject
        Private ReadOnly path As String

        Public ReadOnly Property Properties As New PropertyDataCollection

        Public Sub New()
        End Sub

        Public Sub New(ByVal path As String)
            Me.path = path
        End Sub

        Default Public ReadOnly Property Item(ByVal propertyName As String) As Object
            Get
                Return Properties(propertyName).Value
            End Get
        End Property

        ''' <summary>Reads the object that the path names.</summary>
        Public Sub [Get]()
            ' Only win32_logicaldisk paths are answered here, and any drive letter in the path
            ' gets the same root file system value, whereas WMI reads whatever object the path
            ' names.
            If path Is Nothing OrElse Not path.ToLowerInvariant().StartsWith("win32_logicaldisk") Then
                Throw New ManagementException("Not found")
            End If
            Properties.SetValue("VolumeSerialNumber", RootVolumeId())
        End Sub

        Private Shared Function RootVolumeId() As String
            For Each line As String In File.ReadAllLines("/proc/self/mountinfo")
                Dim fields As String() = line.Split(" "c)
                If fields.Length > 4 AndAlso fields(4) = "/" Then
                    Dim number As String() = fields(2).Split(":"c)
                    Return (CInt(number(0)) * 65536 + CInt(number(1))).ToString("X8")
                End If
            Next
            Throw New ManagementException("Not found")
        End Function
    End Class

    Public Class ManagementObjectCollection
        Inherits Collections.ObjectModel.Collection(Of ManagementObject)
    End Class

    Public Class ManagementClass
        Private ReadOnly path As String

        Public Sub New(ByVal path As String)
            Me.path = path
        End Sub

        Public Function GetInstances() As ManagementObjectCollection
            Dim result As New ManagementObjectCollection
            Select Case path.ToLowerInvariant()
                Case "win32_networkadapterconfiguration"
                    For Each folder As String In Directory.GetDirectories("/sys/class/net")
                        Dim adapter As New ManagementObject
                        Dim state As String = ReadText(IO.Path.Combine(folder, "operstate"))
                        Dim mac As String = ReadText(IO.Path.Combine(folder, "address")).ToUpperInvariant()
                        adapter.Properties.SetValue("IPEnabled", state = "up" AndAlso mac <> "" AndAlso mac <> "00:00:00:00:00:00")
                        adapter.Properties.SetValue("MacAddress", mac)
                        result.Add(adapter)
                    Next
                Case "win32_processor"
                    Dim cpuinfo As String = File.ReadAllText("/proc/cpuinfo")
                    Dim family As Integer = CpuField(cpuinfo, "cpu family")
                    Dim model As Integer = CpuField(cpuinfo, "model")
                    Dim stepping As Integer = CpuField(cpuinfo, "stepping")
                    ' Windows reports ProcessorId as 16 hex digits, with the CPUID feature flags
                    ' ahead of this signature; here only the 8-digit signature is given. For
                    ' example, family 6, model 60 and stepping 3 give 3 Or &HC0 Or &H600 Or
                    ' &H30000, which is 000306C3.
                    Dim signature As Integer = (stepping And &HF) Or ((model And &HF) << 4) Or ((Math.Min(family, 15) And &HF) << 8) _
                        Or ((model >> 4) << 16) Or (Math.Max(family - 15, 0) << 20)
                    Dim processor As New ManagementObject
                    processor.Properties.SetValue("ProcessorId", signature.ToString("X8"))
                    result.Add(processor)
                ' Every other class name throws here, even the ones WMI provides.
                Case Else
                    Throw New ManagementException("Invalid class")
            End Select
            Return result
        End Function

        Private Shared Function ReadText(ByVal file As String) As String
            If Not IO.File.Exists(file) Then Return ""
            Return IO.File.ReadAllText(file).Trim()
        End Function

        Private Shared Function CpuField(ByVal cpuinfo As String, ByVal name As String) As Integer
            Dim found As Match = Regex.Match(cpuinfo, "^" & name & "\s*:\s*(\d+)", RegexOptions.Multiline)
            Return If(found.Success, CInt(found.Groups(1).Value), 0)
        End Function
    End Class

    Public Class ManagementException
        Inherits Exception

        Public Sub New(ByVal message As String)
            MyBase.New(message)
        End Sub
    End Class

End Namespace
