' Stand-in for WMI's System.Management (Win32_LogicalDisk VolumeSerialNumber only) for running under Mono.
Imports System.Collections
Imports System.Collections.Generic

Namespace System.Management

    ''' <summary>The result of ManagementObjectSearcher.Get: the matching objects, possibly none.</summary>
    Public Class ManagementObjectCollection
        Implements IEnumerable(Of ManagementObject), IDisposable

        Private ReadOnly _items As List(Of ManagementObject)

        Friend Sub New(items As IEnumerable(Of ManagementObject))
            _items = New List(Of ManagementObject)(items)
        End Sub

        Public Function GetEnumerator() As IEnumerator(Of ManagementObject) Implements IEnumerable(Of ManagementObject).GetEnumerator
            Return _items.GetEnumerator()
        End Function

        Private Function GetEnumeratorNonGeneric() As IEnumerator Implements IEnumerable.GetEnumerator
            Return GetEnumerator()
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            ' Nothing to release: the objects are plain in-memory values.
        End Sub

    End Class

End Namespace
