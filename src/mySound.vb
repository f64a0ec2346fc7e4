Imports System.IO
Imports System.Runtime.InteropServices
Imports System.Reflection.Assembly


Public Class mySound

#Region "Constants"

    ''' <summary>
    ''' These are winmm PlaySound flag values, meant to be combined with Or.
    ''' </summary>
    Public Const SND_SYNC As Integer = &H0
    Public Const SND_ASYNC As Integer = &H1
    Public Const SND_MEMORY As Integer = &H4
    Public Const SND_ALIAS As Integer = &H10000
    Public Const SND_NODEFAULT As Integer = &H2
    Public Const SND_FILENAME As Integer = &H20000
    ''' <summary>
    ''' This value includes the SND_MEMORY bit (&amp;H4), so a bitwise test for SND_MEMORY also
    ''' matches it.
    ''' </summary>
    Public Const SND_RESOURCE As Integer = &H40004

#End Region

#Region "Functions"

    ''' <summary>
    ''' VBByRefStr passes the string as a writable buffer, which is why name is ByRef.
    ''' </summary>
    <DllImport("winmm.dll", EntryPoint:="PlaySound", CharSet:=CharSet.Auto, SetLastError:=True)> _
    Public Shared Function PlaySound( _
        <MarshalAs(UnmanagedType.VBByRefStr)> ByRef name As String, _
        ByVal hmod As Integer, _
        ByVal flags As Integer) As Integer
    End Function

    <DllImport("winmm.dll", EntryPoint:="PlaySound", CharSet:=CharSet.Auto, SetLastError:=True)> _
    Public Shared Function PlaySound(ByVal name As Byte(), _
       ByVal hmod As Integer, _
       ByVal flags As Integer) As Integer
    End Function


    <DllImport("winmm.dll", EntryPoint:="PlaySound", ExactSpelling:=True, CharSet:=CharSet.Ansi, SetLastError:=True)> _
    Public Shared Function PlaySound( _
        ByVal data As Byte(), _
        ByVal hMod As IntPtr, _
        ByVal dwFlags As Integer _
    ) As Boolean
    End Function

#End Region

#Region "Subs"

    ''' <summary>
    ''' Holds the sound now playing pinned, as SND_ASYNC reads it after PlayWavFile returns.
    ''' </summary>
    Private Shared hndPlaying As GCHandle

    ''' <summary>
    ''' The name is appended to the namespace prefix, so "x.wav" looks up the resource
    ''' "TalvoRo.GuitarInstructorv1.x.wav". If no such resource exists, nothing plays and no error
    ''' is raised.
    ''' </summary>
    Public Shared Sub PlayWavFile(ByVal name As String)
        Dim sri As Stream = _
        GetExecutingAssembly.GetManifestResourceStream("TalvoRo.GuitarInstructorv1." + name)
        If Not sri Is Nothing Then
            If sri.CanRead Then
                Dim data As Byte() = New [Byte](sri.Length) {}
                sri.Read(data, 0, Int(sri.Length))
                ' SND_MEMORY makes the bytes themselves the sound, so the resource must be a
                ' complete WAV image. SND_ASYNC returns before playback ends, so the bytes stay
                ' pinned until the next sound has replaced them.
                Dim hndLast As GCHandle = hndPlaying
                hndPlaying = GCHandle.Alloc(data, GCHandleType.Pinned)
                PlaySound(data, IntPtr.Zero, _
                 SND_ASYNC Or SND_MEMORY)
                If hndLast.IsAllocated Then hndLast.Free()
            End If
            sri.Close()
        End If
    End Sub

#End Region

End Class
