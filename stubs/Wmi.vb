' Stand-in for the Windows Management Instrumentation service, which lisans.CpuId reaches through
' GetObject("winmgmts:...\root\cimv2"): Mono has no COM, so its GetObject fails. Standing in the
' program's own namespace, this GetObject is found before Microsoft.VisualBasic's. Its ExecQuery
' answers "Select * from Win32_Processor" with one item per physical processor in /proc/cpuinfo;
' any other moniker or query fails as GetObject fails here.
Friend Module Wmi
    ' The CPUID leaf 1 EDX feature bits, lowest first, by their /proc/cpuinfo flag names.
    Private ReadOnly EdxFlags As String() = ("fpu vme de pse tsc msr pae mce cx8 apic - sep mtrr pge mca cmov " &
        "pat pse36 pn clflush - dts acpi mmx fxsr sse sse2 ss ht tm ia64 pbe").Split(" "c)

    Public Function GetObject(ByVal PathName As String) As Object
        If Not (PathName.StartsWith("winmgmts:", StringComparison.OrdinalIgnoreCase) AndAlso
                PathName.EndsWith("\root\cimv2", StringComparison.OrdinalIgnoreCase)) Then Throw CannotCreate()
        Return New Service()
    End Function

    Private Function CannotCreate() As Exception
        Return New Exception("Cannot create ActiveX component.")
    End Function

    Public Class Service
        Public Function ExecQuery(ByVal query As String) As Object
            If Not String.Equals(query, "Select * from Win32_Processor", StringComparison.OrdinalIgnoreCase) Then Throw CannotCreate()
            Dim processors As New Dictionary(Of String, Processor)
            For Each block As String In IO.File.ReadAllText("/proc/cpuinfo").Split({vbLf & vbLf}, StringSplitOptions.RemoveEmptyEntries)
                Dim fields As New Dictionary(Of String, String)
                For Each line As String In block.Split(vbLf(0))
                    Dim colon As Integer = line.IndexOf(":"c)
                    If colon > 0 Then fields(line.Substring(0, colon).Trim()) = line.Substring(colon + 1).Trim()
                Next
                Dim physicalId As String = If(fields.ContainsKey("physical id"), fields("physical id"), "0")
                If Not processors.ContainsKey(physicalId) Then processors(physicalId) = New Processor(fields)
            Next
            Return processors.Values.ToList()
        End Function
    End Class

    Public Class Processor
        ''' <summary>The EDX features and EAX signature of CPUID leaf 1, as 16 hexadecimal digits.</summary>
        Public ReadOnly Property ProcessorId As String

        Public Sub New(ByVal fields As Dictionary(Of String, String))
            Dim family As Integer = Field(fields, "cpu family"), model As Integer = Field(fields, "model")
            Dim eax As Integer = Field(fields, "stepping") Or (Math.Min(family, 15) << 8) Or (Math.Max(family - 15, 0) << 20)
            eax = eax Or If(family = 6 OrElse family >= 15, ((model And &HF) << 4) Or ((model >> 4) << 16), model << 4)
            Dim edx As UInteger = 0
            Dim flags As String() = If(fields.ContainsKey("flags"), fields("flags").Split(" "c), New String() {})
            For bit As Integer = 0 To 31
                If Array.IndexOf(flags, EdxFlags(bit)) >= 0 Then edx = edx Or (1UI << bit)
            Next
            ProcessorId = edx.ToString("X8") & eax.ToString("X8")
        End Sub

        Private Shared Function Field(ByVal fields As Dictionary(Of String, String), ByVal name As String) As Integer
            Dim value As Integer
            If fields.ContainsKey(name) Then Integer.TryParse(fields(name), value)
            Return value
        End Function
    End Class
End Module
