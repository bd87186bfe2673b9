' Stand-in for WMI, which Windows has and this machine lacks: GetObject("winmgmts:...") returns a small WMI
' service with the two queries the program makes, answered from what Linux tells of this machine: the board's
' serial number (/sys/class/dmi/id/board_serial) and each processor's id, CPUID's EDX and EAX as WMI gives them,
' from /proc/cpuinfo. Where the machine tells nothing, the answer is empty.
' RenbeTro.vbproj compiles it into the program only where the OS is not Windows.
Imports System.IO

Public Module WmiStandIn
    Public Function GetObject(PathName As String) As Object
        Return New WmiService()
    End Function
End Module

Public Class WmiService
    ' Win32_BaseBoard
    Public Function InstancesOf(className As String) As Object()
        Try
            Dim serial = File.ReadAllText("/sys/class/dmi/id/board_serial").Trim()
            If serial <> "" Then Return {New BaseBoard With {.SerialNumber = serial}}
        Catch ex As Exception When TypeOf ex Is IOException OrElse TypeOf ex Is UnauthorizedAccessException
        End Try
        Return {}
    End Function

    ' Select * from Win32_Processor: one processor a physical package.
    Public Function ExecQuery(query As String) As Object()
        Dim processors As New Dictionary(Of String, Processor)
        If Not File.Exists("/proc/cpuinfo") Then Return {}
        For Each block In File.ReadAllText("/proc/cpuinfo").Split({vbLf & vbLf}, StringSplitOptions.RemoveEmptyEntries)
            Dim fields As New Dictionary(Of String, String)
            For Each line In block.Split(CChar(vbLf))
                Dim colon = line.IndexOf(":"c)
                If colon > 0 Then fields(line.Substring(0, colon).Trim()) = line.Substring(colon + 1).Trim()
            Next
            Dim package = If(fields.ContainsKey("physical id"), fields("physical id"), "0")
            If fields.ContainsKey("flags") AndAlso Not processors.ContainsKey(package) Then
                processors(package) = New Processor With {.ProcessorId = ProcessorId(fields)}
            End If
        Next
        Return processors.Values.ToArray()
    End Function

    Private Shared Function ProcessorId(fields As Dictionary(Of String, String)) As String
        Dim family = CInt(fields("cpu family")), model = CInt(fields("model")), stepping = CInt(fields("stepping"))
        Dim eax = stepping Or (model And 15) << 4 Or Math.Min(family, 15) << 8 Or (model >> 4) << 16 Or Math.Max(family - 15, 0) << 20
        Dim edxNames = "fpu vme de pse tsc msr pae mce cx8 apic - sep mtrr pge mca cmov pat pse36 pn clflush - dts acpi mmx fxsr sse sse2 ss ht tm ia64 pbe".Split(" "c)
        Dim flags = fields("flags").Split(" "c)
        Dim edx As UInteger = 0
        For bit = 0 To 31
            If flags.Contains(edxNames(bit)) Then edx = edx Or (1UI << bit)
        Next
        Return edx.ToString("X8") & CUInt(eax).ToString("X8")
    End Function
End Class

Public Class BaseBoard
    Public Property SerialNumber As String
End Class

Public Class Processor
    Public Property ProcessorId As String
End Class
