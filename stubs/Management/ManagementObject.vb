' Stand-in for WMI's System.Management (Win32_LogicalDisk VolumeSerialNumber only) for running under Mono.
Option Strict On
Option Explicit On

Imports System.Collections.Generic

Namespace System.Management

    ''' <summary>One Win32_LogicalDisk instance, holding only the properties the query selected.</summary>
    Public Class ManagementObject

        Private ReadOnly _properties As Dictionary(Of String, Object)

        Friend Sub New(properties As Dictionary(Of String, Object))
            _properties = New Dictionary(Of String, Object)(properties, StringComparer.OrdinalIgnoreCase)
        End Sub

        ''' <summary>The value of a selected property, by name (case-insensitive, as in WMI).</summary>
        Default Public ReadOnly Property Item(name As String) As Object
            Get
                Dim value As Object = Nothing
                If name IsNot Nothing AndAlso _properties.TryGetValue(name, value) Then
                    Return value
                End If
                ' WMI answers "Not found" for a property that the query did not select.
                Throw New ArgumentException("Not found", NameOf(name))
            End Get
        End Property

    End Class

End Namespace
