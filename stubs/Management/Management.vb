' Stand-in for System.Management (WMI): ManagementObjectSearcher, ManagementObjectCollection and
' ManagementObject for the queries the programs make (Win32_Processor, Win32_DiskDrive,
' Win32_USBController). Mono's System.Management throws NotImplementedException; this one answers
' from this machine's own facts (/proc/cpuinfo, /sys) and never from fixed values.
Imports System.IO
Imports System.Text.RegularExpressions

Namespace System.Management

    Public Class ManagementObjectSearcher
        Private ReadOnly _query As String

        Public Sub New(queryString As String)
            _query = queryString
        End Sub

        ''' <summary>Runs the "Select * from Win32_X" query against this machine.</summary>
        Public Function [Get]() As ManagementObjectCollection
            ' Only the class name after from is read: a where clause or a property list is ignored
            ' and every object of the class comes back, where WMI would filter.
            Dim m As Match = Regex.Match(_query, "\bfrom\s+(\w+)", RegexOptions.IgnoreCase)
            Select Case If(m.Success, m.Groups(1).Value.ToLowerInvariant(), "")
                Case "win32_processor" : Return New ManagementObjectCollection(Processors())
                Case "win32_diskdrive" : Return New ManagementObjectCollection(DiskDrives())
                Case "win32_usbcontroller" : Return New ManagementObjectCollection(UsbControllers())
            End Select
            ' Any other class throws ArgumentException; System.Management answers any WMI class
            ' and throws ManagementException for an unknown one.
            Throw New ArgumentException("Invalid class: " & _query)
        End Function

        ' One object per physical processor in /proc/cpuinfo. ProcessorID is built as Windows builds
        ' it: CPUID(1) EDX (feature bits, from the flags) then EAX (family/model/stepping), in hex.
        Private Shared Function Processors() As List(Of ManagementObject)
            Dim found As New List(Of ManagementObject)
            Dim seen As New List(Of String)
            Dim blocks As String() = Regex.Split(File.ReadAllText("/proc/cpuinfo"), "\n\s*\n")
            For Each block As String In blocks
                Dim f As New Dictionary(Of String, String)(StringComparer.OrdinalIgnoreCase)
                For Each line As String In block.Split(ChrW(10))
                    Dim i As Integer = line.IndexOf(":"c)
                    If i > 0 Then f(line.Substring(0, i).Trim()) = line.Substring(i + 1).Trim()
                Next
                If f.Count = 0 Then Continue For
                Dim physical As String = If(f.ContainsKey("physical id"), f("physical id"), "0")
                If seen.Contains(physical) Then Continue For
                seen.Add(physical)

                Dim family As Integer = Num(f, "cpu family"), model As Integer = Num(f, "model")
                Dim eax As Integer = (Num(f, "stepping") And &HF) Or ((model And &HF) << 4) Or ((model >> 4) << 16)
                If family >= &HF Then eax = eax Or (&HF << 8) Or ((family - &HF) << 20) Else eax = eax Or (family << 8)
                Dim edxNames As String() = {"fpu", "vme", "de", "pse", "tsc", "msr", "pae", "mce", "cx8", "apic", "", "sep", "mtrr", "pge", "mca", "cmov",
                                            "pat", "pse36", "pn", "clflush", "", "dts", "acpi", "mmx", "fxsr", "sse", "sse2", "ss", "ht", "tm", "ia64", "pbe"}
                Dim flags As String() = If(f.ContainsKey("flags"), f("flags").Split(" "c), New String() {})
                Dim edx As UInteger = 0
                For bit As Integer = 0 To 31
                    If edxNames(bit) <> "" AndAlso Array.IndexOf(flags, edxNames(bit)) >= 0 Then edx = edx Or (1UI << bit)
                Next

                Dim o As New ManagementObject()
                ' Only these three properties are set, where WMI's Win32_Processor carries many
                ' more; asking for another one throws at the indexer.
                o.Properties("ProcessorID") = edx.ToString("X8") & eax.ToString("X8")
                o.Properties("Manufacturer") = If(f.ContainsKey("vendor_id"), f("vendor_id"), "")
                o.Properties("DeviceID") = "CPU" & found.Count
                found.Add(o)
            Next
            Return found
        End Function

        Private Shared Function Num(f As Dictionary(Of String, String), key As String) As Integer
            Dim v As Integer = 0
            If f.ContainsKey(key) Then Integer.TryParse(f(key), v)
            Return v
        End Function

        ' The block devices under /sys/block that are real hardware (not loop, ram, zram, device
        ' mapper or optical drives), as \\.\PHYSICALDRIVEn. A USB-attached disk gets Windows'
        ' " USB Device" caption suffix.
        Private Shared Function DiskDrives() As List(Of ManagementObject)
            Dim found As New List(Of ManagementObject)
            If Not Directory.Exists("/sys/block") Then Return found
            Dim names As New List(Of String)(Directory.GetDirectories("/sys/block").Select(Function(d) Path.GetFileName(d)))
            names.Sort(StringComparer.Ordinal)
            For Each name As String In names
                Dim dir As String = "/sys/block/" & name
                Dim realPath As String = ReadLink(dir)
                If Not Directory.Exists(dir & "/device") OrElse realPath.Contains("/virtual/") OrElse name.StartsWith("sr") Then Continue For

                Dim model As String = ReadText(dir & "/device/model")
                If model = "" Then model = Path.GetFileName(ReadLink(dir & "/device/driver"))
                If realPath.Contains("/usb") Then model = model & " USB Device"
                Dim serial As String = ReadText(dir & "/device/serial")
                If serial = "" Then serial = ReadText(dir & "/serial")
                If serial = "" Then serial = ReadText(dir & "/device/wwid")

                Dim o As New ManagementObject()
                o.Properties("Caption") = model
                o.Properties("Model") = model
                o.Properties("Description") = "Disk drive"
                o.Properties("DeviceID") = "\\.\PHYSICALDRIVE" & found.Count
                o.Properties("Name") = "\\.\PHYSICALDRIVE" & found.Count
                o.Properties("SerialNumber") = serial
                ' Signature is a String here, empty when there is none, while WMI gives
                ' Win32_DiskDrive.Signature as a uint32.
                o.Properties("Signature") = MbrSignature("/dev/" & name)
                found.Add(o)
            Next
            Return found
        End Function

        ' The MBR disk signature (bytes 440-443 of the first sector), as WMI gives it; empty when the
        ' sector cannot be read or holds no MBR.
        Private Shared Function MbrSignature(device As String) As String
            Try
                Dim sector(511) As Byte
                Using s As New FileStream(device, FileMode.Open, FileAccess.Read)
                    If s.Read(sector, 0, 512) < 512 Then Return ""
                End Using
                If sector(510) <> &H55 OrElse sector(511) <> &HAA Then Return ""
                Return BitConverter.ToUInt32(sector, 440).ToString()
            Catch ex As Exception
                Return ""
            End Try
        End Function

        ' The PCI functions of class 0x0c03 (USB host controllers) under /sys/bus/pci/devices.
        Private Shared Function UsbControllers() As List(Of ManagementObject)
            Dim found As New List(Of ManagementObject)
            Dim root As String = "/sys/bus/pci/devices"
            If Not Directory.Exists(root) Then Return found
            Dim kinds As New Dictionary(Of String, String) From {{"00", "Universal"}, {"10", "Open"}, {"20", "Enhanced"}, {"30", "eXtensible"}}
            For Each dev As String In Directory.GetDirectories(root).OrderBy(Function(d) d, StringComparer.Ordinal)
                Dim cls As String = ReadText(dev & "/class").ToLowerInvariant()
                If Not cls.StartsWith("0x0c03") Then Continue For
                Dim ven As String = ReadText(dev & "/vendor").Replace("0x", "").ToUpperInvariant()
                Dim devId As String = ReadText(dev & "/device").Replace("0x", "").ToUpperInvariant()
                Dim subsys As String = ReadText(dev & "/subsystem_device").Replace("0x", "").ToUpperInvariant() &
                                       ReadText(dev & "/subsystem_vendor").Replace("0x", "").ToUpperInvariant()
                Dim rev As String = ReadText(dev & "/revision").Replace("0x", "").ToUpperInvariant()
                Dim progIf As String = If(cls.Length >= 8, cls.Substring(6, 2), "")

                Dim o As New ManagementObject()
                o.Properties("Caption") = "USB " & If(kinds.ContainsKey(progIf), kinds(progIf) & " ", "") & "Host Controller"
                o.Properties("DeviceID") = "PCI\VEN_" & ven & "&DEV_" & devId & "&SUBSYS_" & subsys & "&REV_" & rev & "\" & Path.GetFileName(dev)
                o.Properties("Manufacturer") = PciVendorName(ven)
                found.Add(o)
            Next
            Return found
        End Function

        ' The vendor's name from the pci.ids list when the machine has one, else VEN_xxxx.
        Private Shared Function PciVendorName(ven As String) As String
            For Each ids As String In {"/usr/share/misc/pci.ids", "/usr/share/hwdata/pci.ids"}
                If Not File.Exists(ids) Then Continue For
                For Each line As String In File.ReadLines(ids)
                    If line.StartsWith(ven.ToLowerInvariant() & "  ") Then Return line.Substring(6).Trim()
                Next
            Next
            Return "VEN_" & ven
        End Function

        Private Shared Function ReadText(file As String) As String
            Try
                Return If(IO.File.Exists(file), IO.File.ReadAllText(file).Trim(), "")
            Catch ex As Exception
                Return ""
            End Try
        End Function

        Private Declare Function realpath Lib "libc" (path As String, resolved As IntPtr) As IntPtr
        Private Declare Sub free Lib "libc" (p As IntPtr)

        ' The path with its symbolic links resolved (sysfs names are links into /sys/devices).
        Private Shared Function ReadLink(p As String) As String
            Try
                Dim r As IntPtr = realpath(p, IntPtr.Zero)
                If r = IntPtr.Zero Then Return ""
                Dim s As String = Runtime.InteropServices.Marshal.PtrToStringAnsi(r)
                free(r)
                Return s
            Catch ex As Exception
                Return ""
            End Try
        End Function
    End Class

    ''' <summary>
    ''' Only enumeration is given: System.Management's collection also has Count, CopyTo and
    ''' Dispose.
    ''' </summary>
    Public Class ManagementObjectCollection
        Implements IEnumerable(Of ManagementObject)
        Private ReadOnly _items As List(Of ManagementObject)

        Friend Sub New(items As List(Of ManagementObject))
            _items = items
        End Sub

        Public Function GetEnumerator() As IEnumerator(Of ManagementObject) Implements IEnumerable(Of ManagementObject).GetEnumerator
            Return _items.GetEnumerator()
        End Function

        Private Function GetEnumerator1() As IEnumerator Implements IEnumerable.GetEnumerator
            Return _items.GetEnumerator()
        End Function
    End Class

    Public Class ManagementObject
        Friend ReadOnly Properties As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)

        ''' <summary>The value of a WMI property, by name (case-insensitive as in WMI).</summary>
        Default Public ReadOnly Property Item(propertyName As String) As Object
            Get
                ' An unknown name throws ArgumentException here, where System.Management throws
                ' ManagementException.
                If Not Properties.ContainsKey(propertyName) Then Throw New ArgumentException("Not found: " & propertyName)
                Return Properties(propertyName)
            End Get
        End Property
    End Class

End Namespace
