' Stand-in for Windows' WMI (System.Management): answers the WQL that the program sends
' (SELECT a, b FROM Class, SELECT * FROM Class, WHERE Prop = "value", and ASSOCIATORS OF
' {Class.DeviceID='key'} WHERE AssocClass = Class) from this machine's own data. A class that
' the machine has no data for has no rows.
Imports System.IO
Imports System.Text.RegularExpressions

Namespace System.Management

    Public Class ManagementObject
        Private ReadOnly values As Dictionary(Of String, Object)

        Friend Sub New(ByVal values As Dictionary(Of String, Object))
            Me.values = values
        End Sub

        ''' <summary>A selected property's value; Nothing where the machine did not report it.</summary>
        Default Public ReadOnly Property Item(ByVal propertyName As String) As Object
            Get
                Return values(propertyName)
            End Get
        End Property
    End Class

    Public Class ManagementObjectCollection
        Implements IEnumerable

        Private ReadOnly rows As List(Of ManagementObject)

        Friend Sub New(ByVal rows As List(Of ManagementObject))
            Me.rows = rows
        End Sub

        Public ReadOnly Property Count As Integer
            Get
                Return rows.Count
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return rows.GetEnumerator()
        End Function
    End Class

    Public Class ManagementObjectSearcher
        Private ReadOnly query As String

        Public Sub New(ByVal queryString As String)
            query = queryString
        End Sub

        Public Function [Get]() As ManagementObjectCollection
            Dim associated As Match = Regex.Match(query, "^\s*ASSOCIATORS\s+OF\s+\{\w+\.DeviceID\s*=\s*'(.*)'\}\s+WHERE\s+AssocClass\s*=\s*(\w+)\s*$", RegexOptions.IgnoreCase)
            If associated.Success Then Return New ManagementObjectCollection(Associators(associated.Groups(2).Value, associated.Groups(1).Value))
            Dim m As Match = Regex.Match(query, "^\s*SELECT\s+(.+?)\s+FROM\s+(\w+)(?:\s+WHERE\s+(\w+)\s*=\s*([""'])(.*)\4)?\s*$", RegexOptions.IgnoreCase)
            ' Any other query form throws NotSupportedException in this stub, while WMI runs any
            ' valid WQL and reports an invalid query with ManagementException.
            If Not m.Success Then Throw New NotSupportedException("Unsupported WQL query: " & query)
            Dim columns As String() = Array.ConvertAll(m.Groups(1).Value.Split(","c), Function(c) c.Trim())
            Dim result As New List(Of ManagementObject)
            For Each row As Dictionary(Of String, Object) In ReadClass(m.Groups(2).Value)
                If m.Groups(3).Success AndAlso Not String.Equals(CStr(row(m.Groups(3).Value)), m.Groups(5).Value, StringComparison.OrdinalIgnoreCase) Then Continue For
                If columns(0) <> "*" Then
                    Dim selected As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
                    For Each column As String In columns
                        selected(column) = row(column)
                    Next
                    row = selected
                End If
                result.Add(New ManagementObject(row))
            Next
            Return New ManagementObjectCollection(result)
        End Function

        Private Shared Function ReadClass(ByVal className As String) As List(Of Dictionary(Of String, Object))
            Dim rows As New List(Of Dictionary(Of String, Object))
            Select Case className.ToLowerInvariant()
                Case "win32_processor"
                    If File.Exists("/proc/cpuinfo") Then
                        For Each line As String In File.ReadAllLines("/proc/cpuinfo")
                            ' Only the first model name line becomes a row, so this stub gives one
                            ' processor row where WMI gives one row per processor.
                            If line.StartsWith("model name") Then
                                rows.Add(NewRow("Name", line.Substring(line.IndexOf(":"c) + 1).Trim()))
                                Exit For
                            End If
                        Next
                    End If
                Case "win32_baseboard"
                    AddDmiRow(rows, "Manufacturer", "board_vendor", "Product", "board_name", "SerialNumber", "board_serial")
                Case "win32_bios"
                    AddDmiRow(rows, "Name", "bios_vendor", "Version", "bios_version")
                Case "win32_videocontroller"
                    If Directory.Exists("/sys/bus/pci/devices") Then
                        For Each device As String In Directory.GetDirectories("/sys/bus/pci/devices")
                            If ReadValue(Path.Combine(device, "class"), "").StartsWith("0x03") Then
                                ' Name holds the PCI_ID vendor and device pair from uevent here,
                                ' where WMI reports the adapter's name.
                                rows.Add(NewRow("Name", ReadUevent(Path.Combine(device, "uevent"), "PCI_ID")))
                            End If
                        Next
                    End If
                Case "win32_diskdrive"
                    If Directory.Exists("/sys/block") Then
                        For Each disk As String In Directory.GetDirectories("/sys/block")
                            If Directory.Exists(Path.Combine(disk, "device")) Then
                                ' DeviceID is a /dev path in this stub, where WMI gives the
                                ' \\.\PHYSICALDRIVEn form.
                                rows.Add(NewRow("DeviceID", "/dev/" & Path.GetFileName(disk),
                                                "Manufacturer", ReadValue(Path.Combine(disk, "device/vendor"), Nothing)))
                            End If
                        Next
                    End If
                Case Else
                    ' An unknown class throws NotSupportedException in this stub, where WMI
                    ' reports an invalid class through ManagementException.
                    Throw New NotSupportedException("Unsupported WMI class: " & className)
            End Select
            Return rows
        End Function

        ''' <summary>
        ''' The objects linked to the one with the DeviceID key: a logical disk (a mount point here) to
        ''' its partition (the block device mounted there), a partition to the disk drive that is or
        ''' holds that block device.
        ''' </summary>
        Private Shared Function Associators(ByVal assocClass As String, ByVal key As String) As List(Of ManagementObject)
            Dim result As New List(Of ManagementObject)
            Select Case assocClass.ToLowerInvariant()
                Case "win32_logicaldisktopartition"
                    For Each line As String In ReadValue("/proc/mounts", "").Split(ControlChars.Lf)
                        Dim fields As String() = line.Split(" "c)
                        If fields.Length > 1 AndAlso fields(1) = key AndAlso fields(0).StartsWith("/dev/") Then result.Add(New ManagementObject(NewRow("DeviceID", fields(0))))
                    Next
                Case "win32_diskdrivetodiskpartition"
                    Dim name As String = Path.GetFileName(key)
                    For Each row As Dictionary(Of String, Object) In ReadClass("win32_diskdrive")
                        Dim disk As String = Path.GetFileName(CStr(row("DeviceID")))
                        If disk = name OrElse Directory.Exists(Path.Combine("/sys/block", disk, name)) Then result.Add(New ManagementObject(row))
                    Next
                Case Else
                    Throw New NotSupportedException("Unsupported WMI association: " & assocClass)
            End Select
            Return result
        End Function

        ''' <summary>Adds one row of /sys/class/dmi/id values (property, file pairs) when any exists.</summary>
        Private Shared Sub AddDmiRow(ByVal rows As List(Of Dictionary(Of String, Object)), ByVal ParamArray pairs As String())
            Dim values(pairs.Length - 1) As Object
            Dim found As Boolean = False
            For i As Integer = 0 To pairs.Length - 1 Step 2
                values(i) = pairs(i)
                values(i + 1) = ReadValue("/sys/class/dmi/id/" & pairs(i + 1), Nothing)
                found = found OrElse values(i + 1) IsNot Nothing
            Next
            If found Then rows.Add(NewRow(values))
        End Sub

        Private Shared Function NewRow(ByVal ParamArray pairs As Object()) As Dictionary(Of String, Object)
            Dim row As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
            For i As Integer = 0 To pairs.Length - 1 Step 2
                row(CStr(pairs(i))) = pairs(i + 1)
            Next
            Return row
        End Function

        Private Shared Function ReadValue(ByVal file As String, ByVal fallback As String) As String
            Try
                Return IO.File.ReadAllText(file).Trim()
            Catch ex As Exception
                Return fallback
            End Try
        End Function

        Private Shared Function ReadUevent(ByVal file As String, ByVal key As String) As String
            For Each line As String In ReadValue(file, "").Split(ControlChars.Lf)
                If line.StartsWith(key & "=") Then Return line.Substring(key.Length + 1)
            Next
            Return Nothing
        End Function
    End Class
End Namespace
