' Stand-in for System.Management, whose Mono assembly throws NotImplementedException. It answers
' the WMI classes and properties that the licence key asks for from this machine's own
' identifiers (/etc/machine-id, /proc/cpuinfo, /sys), so the key is real and stable per machine.
Imports System.IO

Namespace System.Management

    ' The machine has one of each device the key asks for, so the class asked for picks nothing.
    Public Class SelectQuery
        Public Sub New(ByVal className As String)
        End Sub
    End Class

    Public Class ManagementObject
        Default Public ReadOnly Property Item(ByVal propertyName As String) As Object
            Get
                Select Case propertyName
                    Case "SerialNumber"
                        Return FirstOf("/sys/class/dmi/id/product_serial", "/etc/machine-id")
                    Case "IdentifyingNumber"
                        Return FirstOf("/sys/class/dmi/id/product_uuid", "/etc/machine-id")
                    Case "Model"
                        Return FirstOf("/sys/class/dmi/id/board_name", "/sys/class/dmi/id/product_name")
                    Case Else ' UniqueId, ProcessorId
                        Return CpuIdentity()
                End Select
            End Get
        End Property

        Private Shared Function FirstOf(ByVal ParamArray paths As String()) As String
            For Each path In paths
                Try
                    Dim text = File.ReadAllText(path).Trim()
                    If text <> "" Then Return text
                Catch ex As Exception
                End Try
            Next
            Return ""
        End Function

        ' The processor's fixed fields: vendor, family, model and stepping.
        Private Shared Function CpuIdentity() As String
            If Not File.Exists("/proc/cpuinfo") Then Return ""
            Dim wanted = {"vendor_id", "cpu family", "model", "stepping"}
            Return String.Concat(File.ReadLines("/proc/cpuinfo").
                TakeWhile(Function(line) line.Trim() <> "").
                Select(Function(line) line.Split(":"c)).
                Where(Function(parts) parts.Length = 2 AndAlso wanted.Contains(parts(0).Trim())).
                Select(Function(parts) parts(1).Trim()))
        End Function
    End Class

    Public Class ManagementObjectCollection
        Inherits List(Of ManagementObject)
    End Class

    Public Class ManagementObjectSearcher
        Public Sub New(ByVal query As SelectQuery)
        End Sub

        Public Function [Get]() As ManagementObjectCollection
            Return New ManagementObjectCollection From {New ManagementObject()}
        End Function
    End Class
End Namespace
