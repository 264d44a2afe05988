' Stand-in for WMI's System.Management (Win32_LogicalDisk VolumeSerialNumber only) for running under Mono.
Option Strict On
Option Explicit On

Imports System.Collections.Generic
Imports System.Text
Imports System.Text.RegularExpressions

Namespace System.Management

    ''' <summary>
    ''' Answers one kind of WQL query, on this machine's file system:
    ''' SELECT props FROM Win32_LogicalDisk [WHERE Name = 'X:'] (or DeviceID = 'X:'),
    ''' where props is * or a list of Name, DeviceID, VolumeSerialNumber.
    ''' The only drive is C:, the root file system "/". Any other query gives an empty collection.
    ''' </summary>
    Public Class ManagementObjectSearcher
        Implements IDisposable

        Private Const Identifier As String = "[A-Za-z_][A-Za-z0-9_]*"

        Private Shared ReadOnly QueryPattern As New Regex(
            "^\s*SELECT\s+(?<props>\*|" & Identifier & "(?:\s*,\s*" & Identifier & ")*)" &
            "\s+FROM\s+(?<cls>" & Identifier & ")" &
            "(?:\s+WHERE\s+(?<cond>.*?))?\s*;?\s*$",
            RegexOptions.IgnoreCase Or RegexOptions.Singleline Or RegexOptions.CultureInvariant)

        Private Shared ReadOnly ConditionPattern As New Regex(
            "^\(?\s*(?<prop>" & Identifier & ")\s*=\s*(?<lit>'(?:[^'\\]|\\.)*'|""(?:[^""\\]|\\.)*"")\s*\)?$",
            RegexOptions.Singleline Or RegexOptions.CultureInvariant)

        Private Shared ReadOnly KnownProperties As String() = {"Name", "DeviceID", "VolumeSerialNumber"}

        Private ReadOnly _query As String

        Public Sub New(query As String)
            _query = query
        End Sub

        ''' <summary>Runs the query. An unknown or malformed query gives an empty collection.</summary>
        Public Function [Get]() As ManagementObjectCollection
            Dim found As New List(Of ManagementObject)()
            Dim selected As List(Of String) = Nothing
            Dim driveName As String = Nothing
            If Parse(_query, selected, driveName) Then
                For Each drive As String In Drives()
                    If driveName Is Nothing OrElse Matches(drive, driveName) Then
                        found.Add(MakeObject(drive, selected))
                    End If
                Next
            End If
            Return New ManagementObjectCollection(found)
        End Function

        Public Sub Dispose() Implements IDisposable.Dispose
            ' Nothing to release: no WMI connection is opened.
        End Sub

        ' The logical disks of this machine: its single file system tree, as C:.
        Private Shared Function Drives() As String()
            Return {"C:"}
        End Function

        ' True when the WHERE literal names this drive. WQL compares strings case-insensitively.
        Private Shared Function Matches(drive As String, name As String) As Boolean
            Return String.Equals(drive, name, StringComparison.OrdinalIgnoreCase)
        End Function

        Private Shared Function MakeObject(drive As String, selected As List(Of String)) As ManagementObject
            Dim values As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
            For Each prop As String In selected
                Select Case prop.ToUpperInvariant()
                    Case "NAME", "DEVICEID"
                        values(prop) = drive
                    Case "VOLUMESERIALNUMBER"
                        values(prop) = RootVolume.SerialNumber
                End Select
            Next
            Return New ManagementObject(values)
        End Function

        ' Splits the query into its property list and the drive name of its WHERE condition
        ' (Nothing when there is no WHERE). False for any query this stand-in does not know.
        Private Shared Function Parse(query As String, ByRef selected As List(Of String), ByRef driveName As String) As Boolean
            If query Is Nothing Then Return False
            Dim m As Match = QueryPattern.Match(query)
            If Not m.Success Then Return False
            If Not String.Equals(m.Groups("cls").Value, "Win32_LogicalDisk", StringComparison.OrdinalIgnoreCase) Then Return False

            selected = New List(Of String)()
            Dim props As String = m.Groups("props").Value.Trim()
            If props = "*" Then
                selected.AddRange(KnownProperties)
            Else
                For Each part As String In props.Split(","c)
                    Dim prop As String = part.Trim()
                    If Array.FindIndex(KnownProperties, Function(k) String.Equals(k, prop, StringComparison.OrdinalIgnoreCase)) < 0 Then
                        Return False
                    End If
                    selected.Add(prop)
                Next
            End If

            driveName = Nothing
            If m.Groups("cond").Success Then
                Dim c As Match = ConditionPattern.Match(m.Groups("cond").Value.Trim())
                If Not c.Success Then Return False
                Dim prop As String = c.Groups("prop").Value
                If Not (String.Equals(prop, "Name", StringComparison.OrdinalIgnoreCase) OrElse
                        String.Equals(prop, "DeviceID", StringComparison.OrdinalIgnoreCase)) Then
                    Return False
                End If
                driveName = Unquote(c.Groups("lit").Value)
            End If
            Return True
        End Function

        ' Removes the quotes of a WQL string literal and undoes its backslash escapes.
        Private Shared Function Unquote(literal As String) As String
            Dim body As String = literal.Substring(1, literal.Length - 2)
            Dim sb As New StringBuilder(body.Length)
            Dim i As Integer = 0
            While i < body.Length
                If body(i) = "\"c AndAlso i + 1 < body.Length Then i += 1
                sb.Append(body(i))
                i += 1
            End While
            Return sb.ToString()
        End Function

    End Class

End Namespace
