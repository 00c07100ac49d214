' Stands in for System.Management ManagementObjectSearcher, ManagementObjectCollection and ManagementObject
' (WMI queries, a Windows service; Mono's System.Management throws NotImplementedException).
' Knows one class, root\CIMV2's Win32_OperatingSystem: one object whose SerialNumber is this machine's id
' (/etc/machine-id).
Imports System.Text.RegularExpressions

Namespace Global.System.Management

    Public Class ManagementObjectSearcher

        Private ReadOnly scope As String
        Private ReadOnly queryString As String

        Public Sub New(ByVal scope As String, ByVal queryString As String)
            Me.scope = scope
            Me.queryString = queryString
        End Sub

        Public Function [Get]() As ManagementObjectCollection
            Dim query As Match = Regex.Match(queryString, "^\s*SELECT\s+.+?\s+FROM\s+(\w+)\s*$", RegexOptions.IgnoreCase)
            If Not String.Equals(scope, "root\CIMV2", StringComparison.OrdinalIgnoreCase) OrElse Not query.Success _
                OrElse Not String.Equals(query.Groups(1).Value, "Win32_OperatingSystem", StringComparison.OrdinalIgnoreCase) Then
                Throw New NotSupportedException("Only root\CIMV2's Win32_OperatingSystem can be queried here: " & queryString)
            End If
            Dim os As New ManagementObject()
            ' Only SerialNumber exists here, while the real Win32_OperatingSystem object also
            ' carries many other properties.
            os.Properties("SerialNumber") = IO.File.ReadAllText("/etc/machine-id").Trim()
            Return New ManagementObjectCollection(New List(Of ManagementObject) From {os})
        End Function

    End Class

    Public Class ManagementObjectCollection
        Inherits System.Collections.ObjectModel.ReadOnlyCollection(Of ManagementObject)

        Friend Sub New(ByVal items As IList(Of ManagementObject))
            MyBase.New(items)
        End Sub

    End Class

    Public Class ManagementObject

        Friend ReadOnly Properties As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)

        Default Public ReadOnly Property Item(ByVal propertyName As String) As Object
            Get
                ' An unknown name throws KeyNotFoundException here, where System.Management throws
                ' ManagementException.
                Return Properties(propertyName)
            End Get
        End Property

    End Class

End Namespace
