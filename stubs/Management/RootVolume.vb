' Stand-in for WMI's System.Management (Win32_LogicalDisk VolumeSerialNumber only) for running under Mono.
Imports Mono.Unix.Native

Namespace System.Management

    ''' <summary>
    ''' The identity of the root file system "/", as a Windows-style volume serial:
    ''' 8 upper-case hex digits, the same on every call and every run.
    ''' </summary>
    Friend NotInheritable Class RootVolume

        Private Sub New()
        End Sub

        ''' <summary>The serial, or Nothing when the file system has no identity to be read
        ''' (WMI too gives Nothing for a volume without a serial).</summary>
        ''' <remarks>statvfs("/").f_fsid first; where that is 0 (some containers), stat("/").st_dev.
        ''' The 64-bit value is folded to 32 bits by XOR of its halves.</remarks>
        Friend Shared Function SerialNumber() As String
            Dim id As UInteger = 0UI
            Try
                Dim vfs As Statvfs
                If Syscall.statvfs("/", vfs) = 0 Then id = Fold(vfs.f_fsid)
            Catch ex As Exception
                id = 0UI
            End Try
            If id = 0UI Then
                Try
                    Dim st As Stat
                    If Syscall.stat("/", st) = 0 Then id = Fold(st.st_dev)
                Catch ex As Exception
                    id = 0UI
                End Try
            End If
            If id = 0UI Then Return Nothing
            Return id.ToString("X8", Globalization.CultureInfo.InvariantCulture)
        End Function

        Private Shared Function Fold(value As ULong) As UInteger
            Return CUInt((value >> 32) Xor (value And &HFFFFFFFFUL))
        End Function

    End Class

End Namespace
