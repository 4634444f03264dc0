' Stand-in for Windows' WMI (System.Management), for DeviceLink.ComPortSearch on a machine without WMI.
' Not Microsoft's code: only the members DeviceLink calls. It answers the Win32_PnPEntity query of the ports
' class from this machine's serial devices in /dev/serial/by-id (Name "entry (/dev/ttyUSB0)"), filtered by
' the query's Name LIKE '%...%'; without such devices the collection is empty.
Imports System.Collections
Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Text.RegularExpressions

Namespace System.Management

    Public Class ManagementObjectSearcher

        Private Const PortsClass As String = "{4d36e978-e325-11ce-bfc1-08002be10318}"
        Private Const SerialDevices As String = "/dev/serial/by-id"
        Private ReadOnly query As String

        ''' <summary>
        ''' The scope argument is ignored here, while WMI runs the query in the namespace that scope
        ''' names.
        ''' </summary>
        Public Sub New(ByVal scope As String, ByVal queryString As String)
            query = queryString
        End Sub

        Public Function [Get]() As ManagementObjectCollection
            Dim found As New List(Of ManagementObject)
            Dim guid As Match = Regex.Match(query, "ClassGuid\s*=\s*'([^']*)'", RegexOptions.IgnoreCase)
            ' Only one substring between optional % signs is matched here; WQL LIKE also allows
            ' wildcards in the middle and other pattern characters.
            Dim name As Match = Regex.Match(query, "Name\s+LIKE\s+'%?([^%']*)%?'", RegexOptions.IgnoreCase)
            If query.IndexOf("Win32_PnPEntity", StringComparison.OrdinalIgnoreCase) >= 0 AndAlso _
               (Not guid.Success OrElse String.Equals(guid.Groups(1).Value, PortsClass, StringComparison.OrdinalIgnoreCase)) AndAlso _
               Directory.Exists(SerialDevices) Then
                For Each link As String In Directory.GetFiles(SerialDevices)
                    Dim device As String = Path.GetFileName(link) & " (" & RealPath(link) & ")"
                    If Not name.Success OrElse device.IndexOf(name.Groups(1).Value, StringComparison.OrdinalIgnoreCase) >= 0 Then
                        found.Add(New ManagementObject(device, PortsClass, "Serial port", link))
                    End If
                Next
            End If
            Return New ManagementObjectCollection(found)
        End Function

        <DllImport("libc", EntryPoint:="realpath")>
        Private Shared Function CRealPath(ByVal path As String, ByVal resolved As IntPtr) As IntPtr
        End Function

        <DllImport("libc", EntryPoint:="free")>
        Private Shared Sub CFree(ByVal p As IntPtr)
        End Sub

        Private Shared Function RealPath(ByVal link As String) As String
            Dim p As IntPtr = CRealPath(link, IntPtr.Zero)
            If p = IntPtr.Zero Then Return link
            Dim target As String = Marshal.PtrToStringAnsi(p)
            CFree(p)
            Return target
        End Function

    End Class

    Public Class ManagementObjectCollection
        Implements IEnumerable

        Private ReadOnly items As List(Of ManagementObject)

        Friend Sub New(ByVal found As List(Of ManagementObject))
            items = found
        End Sub

        Public ReadOnly Property Count() As Integer
            Get
                Return items.Count
            End Get
        End Property

        Public Function GetEnumerator() As IEnumerator Implements IEnumerable.GetEnumerator
            Return items.GetEnumerator()
        End Function

    End Class

    Public Class ManagementObject

        Private ReadOnly properties As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)

        Friend Sub New(ByVal name As String, ByVal classGuid As String, ByVal description As String, ByVal deviceId As String)
            properties("Name") = name
            properties("ClassGuid") = classGuid
            properties("Description") = description
            properties("DeviceID") = deviceId
        End Sub

        Default Public ReadOnly Property Item(ByVal propertyName As String) As Object
            Get
                ' An unknown property name throws KeyNotFoundException here, whereas WMI throws
                ' ManagementException.
                Return properties(propertyName)
            End Get
        End Property

    End Class

End Namespace
