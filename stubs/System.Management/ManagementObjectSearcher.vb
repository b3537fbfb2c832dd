' Stand-in for Windows' WMI (System.Management), whose Mono copy is not implemented. It holds only
' what CoreGUI calls and answers "SELECT * FROM Win32_ComputerSystem" with one object whose model
' is the machine's product name: the file named by WMI_PRODUCT_NAME_FILE, else
' /sys/class/dmi/id/product_name, else "" when that file is absent.
Namespace System.Management
    Public Class ManagementObjectSearcher
        Implements IDisposable

        Private ReadOnly query As String

        Public Sub New(queryString As String)
            query = queryString
        End Sub

        Public Function [Get]() As ManagementObjectCollection
            Dim found As New ManagementObjectCollection
            If query.IndexOf("Win32_ComputerSystem", StringComparison.OrdinalIgnoreCase) >= 0 Then
                Dim productFile = If(Environment.GetEnvironmentVariable("WMI_PRODUCT_NAME_FILE"), "/sys/class/dmi/id/product_name")
                Dim model = If(IO.File.Exists(productFile), IO.File.ReadAllText(productFile).Trim(), "")
                found.Add(New ManagementObject("model", model))
            End If
            Return found
        End Function

        ' The stand-in holds no native resources, so there is nothing to release.
        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    Public Class ManagementObjectCollection
        Inherits List(Of ManagementObject)
        Implements IDisposable

        Public Sub Dispose() Implements IDisposable.Dispose
        End Sub
    End Class

    Public Class ManagementObject
        Private ReadOnly properties As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)

        Friend Sub New(propertyName As String, value As Object)
            properties(propertyName) = value
        End Sub

        Default Public ReadOnly Property Item(propertyName As String) As Object
            Get
                Return properties(propertyName)
            End Get
        End Property
    End Class
End Namespace
