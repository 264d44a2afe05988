' Stand-in for WMI's System.Management (Win32_LogicalDisk VolumeSerialNumber only) for running under Mono.
Imports System.Collections.Generic
Imports System.Text.RegularExpressions

Namespace System.Management

    ''' <summary>
    ''' Answers the one WQL query the program asks, on this machine's file system:
    ''' SELECT VolumeSerialNumber FROM Win32_LogicalDisk WHERE Name = 'X:'.
    ''' The only drive is C:, the root file system "/". Any other query gives an empty collection.
    ''' </summary>
    Public Class ManagementObjectSearcher
        Implements IDisposable

        Private Shared ReadOnly QueryPattern As New Regex(
            "^\s*SELECT\s+VolumeSerialNumber\s+FROM\s+Win32_LogicalDisk\s+WHERE\s+Name\s*=\s*'C:'\s*$",
            RegexOptions.IgnoreCase Or RegexOptions.CultureInvariant)

        Private ReadOnly _query As String

        Public Sub New(query As String)
            _query = query
        End Sub

        ''' <summary>Runs the query. An unknown query, or another drive than C:, gives an empty collection.</summary>
        Public Function [Get]() As ManagementObjectCollection
            Dim found As New List(Of ManagementObject)()
            ' WQL compares strings case-insensitively.
            If QueryPattern.IsMatch(_query) Then
                Dim values As New Dictionary(Of String, Object)()
                values("VolumeSerialNumber") = RootVolume.SerialNumber()
                found.Add(New ManagementObject(values))
            End If
            Return New ManagementObjectCollection(found)
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            ' Nothing to release: no WMI connection is opened.
        End Sub

    End Class

End Namespace
