' Stand-in for WMI's System.Management (Win32_LogicalDisk VolumeSerialNumber only) for running under Mono.
Imports System.Collections.Generic

Namespace System.Management

    ''' <summary>One Win32_LogicalDisk instance, holding only the properties the query selected.</summary>
    Public Class ManagementObject

        Private ReadOnly _properties As Dictionary(Of String, Object)

        Friend Sub New(properties As Dictionary(Of String, Object))
            _properties = properties
        End Sub

        ''' <summary>The value of a selected property, by name.</summary>
        Default Public ReadOnly Property Item(name As String) As Object
            Get
                Return _properties(name)
            End Get
        End Property

    End Class

End Namespace
