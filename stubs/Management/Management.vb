' Stand-in for System.Management (WMI), which Mono leaves unimplemented: SelectQuery,
' ManagementObjectSearcher, ManagementObjectCollection and ManagementObject for the one query the
' code makes, "Win32_Processor", answered from this machine's own /proc/cpuinfo. ProcessorId is
' built as Windows builds it: the CPUID leaf-1 feature flags (EDX) then the signature (EAX), both
' in hexadecimal, here taken from the "flags", "cpu family", "model" and "stepping" lines.
Imports System.IO

Namespace System.Management

    Public Class SelectQuery
        ''' <summary>
        ''' The text is always kept as a class name, unlike System.Management, where this
        ''' constructor also accepts a whole WQL SELECT statement.
        ''' </summary>
        Public Sub New(ByVal className As String)
            Me.ClassName = className
        End Sub

        Public Property ClassName() As String
    End Class

    Public Class ManagementObject
        Private ReadOnly _properties As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)

        Friend Sub New(ByVal properties As Dictionary(Of String, Object))
            For Each kv In properties
                _properties(kv.Key) = kv.Value
            Next
        End Sub

        Default Public ReadOnly Property Item(ByVal propertyName As String) As Object
            Get
                If Not _properties.ContainsKey(propertyName) Then Throw New ManagementException("Not found")
                Return _properties(propertyName)
            End Get
        End Property
    End Class

    Public Class ManagementException
        Inherits Exception

        Public Sub New(ByVal message As String)
            MyBase.New(message)
        End Sub
    End Class

    Public Class ManagementObjectCollection
        Implements IEnumerable

        Private ReadOnly _items As List(Of ManagementObject)

        Friend Sub New(ByVal items As List(Of ManagementObject))
            _items = items
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return _items.Count
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return _items.GetEnumerator()
        End Function
    End Class

    Public Class ManagementObjectSearcher
        ' Bit numbers of the CPUID leaf-1 EDX flags, under the names Linux gives them.
        Private Shared ReadOnly EdxFlags As String() = {"fpu", "vme", "de", "pse", "tsc", "msr", "pae", "mce", "cx8", "apic", "", "sep", "mtrr", "pge", "mca", "cmov", "pat", "pse36", "pn", "clflush", "", "dts", "acpi", "mmx", "fxsr", "sse", "sse2", "ss", "ht", "tm", "ia64", "pbe"}

        Private ReadOnly _query As SelectQuery

        Public Sub New(ByVal query As SelectQuery)
            _query = query
        End Sub

        Public Function [Get]() As ManagementObjectCollection
            ' Any class other than Win32_Processor throws here, where WMI would answer the query.
            If Not String.Equals(_query.ClassName, "Win32_Processor", StringComparison.OrdinalIgnoreCase) Then
                Throw New ManagementException("Invalid class")
            End If
            Return New ManagementObjectCollection(ReadProcessors("/proc/cpuinfo"))
        End Function

        ''' <summary>One object per physical processor (package) listed in cpuinfo.</summary>
        Private Shared Function ReadProcessors(ByVal path As String) As List(Of ManagementObject)
            Dim result As New List(Of ManagementObject)()
            Dim seen As New HashSet(Of String)()
            Dim block As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
            Dim lines As New List(Of String)(File.ReadAllLines(path))
            lines.Add("")
            For Each line As String In lines
                If line.Trim() = "" Then
                    If block.Count > 0 Then
                        Dim package As String = If(block.ContainsKey("physical id"), block("physical id"), "0")
                        If seen.Add(package) Then result.Add(ToProcessor(block))
                        block.Clear()
                    End If
                Else
                    Dim colon As Integer = line.IndexOf(":"c)
                    If colon > 0 Then block(line.Substring(0, colon).Trim()) = line.Substring(colon + 1).Trim()
                End If
            Next
            Return result
        End Function

        Private Shared Function ToProcessor(ByVal cpu As Dictionary(Of String, String)) As ManagementObject
            ' Only ProcessorId, Name and Manufacturer are set. Asking for any other
            ' Win32_Processor property throws Not found, where WMI would return a value.
            Dim props As New Dictionary(Of String, Object)()
            props("ProcessorId") = ProcessorId(cpu)
            props("Name") = If(cpu.ContainsKey("model name"), cpu("model name"), Nothing)
            props("Manufacturer") = If(cpu.ContainsKey("vendor_id"), cpu("vendor_id"), Nothing)
            Return New ManagementObject(props)
        End Function

        Private Shared Function ProcessorId(ByVal cpu As Dictionary(Of String, String)) As String
            If cpu.ContainsKey("flags") AndAlso cpu.ContainsKey("cpu family") AndAlso cpu.ContainsKey("model") Then
                Dim edx As UInteger = 0
                Dim flags As New HashSet(Of String)(cpu("flags").Split(" "c))
                For bit As Integer = 0 To 31
                    If EdxFlags(bit) <> "" AndAlso flags.Contains(EdxFlags(bit)) Then edx = edx Or (1UI << bit)
                Next
                Dim family As Integer = CInt(cpu("cpu family"))
                Dim model As Integer = CInt(cpu("model"))
                Dim stepping As Integer = If(cpu.ContainsKey("stepping"), CInt(Val(cpu("stepping"))), 0)
                Dim baseFamily As Integer = Math.Min(family, 15)
                Dim extFamily As Integer = family - baseFamily
                Dim eax As UInteger = CUInt(stepping And &HF) Or (CUInt(model And &HF) << 4) Or (CUInt(baseFamily) << 8) Or (CUInt((model >> 4) And &HF) << 16) Or (CUInt(extFamily And &HFF) << 20)
                Return edx.ToString("X8") & eax.ToString("X8")
            End If
            ' Other processors (no x86 flags): the identifying lines of the first one, hashed.
            Dim key As New Text.StringBuilder()
            For Each name As String In {"CPU implementer", "CPU architecture", "CPU variant", "CPU part", "CPU revision", "Features", "cpu", "revision", "model name", "vendor_id"}
                If cpu.ContainsKey(name) Then key.Append(name).Append("=").Append(cpu(name)).Append(";")
            Next
            Using sha As Security.Cryptography.SHA1 = Security.Cryptography.SHA1.Create()
                Dim hash As Byte() = sha.ComputeHash(Text.Encoding.UTF8.GetBytes(key.ToString()))
                Return BitConverter.ToString(hash, 0, 8).Replace("-", "")
            End Using
        End Function
    End Class

End Namespace
