' Stand-in for the Windows Script Host's WScript.Shell, which does not exist without COM.
' CreateObject("WScript.Shell") finds this class by its ProgId. Only what the program calls is here:
' CreateShortcut(path).TargetPath, read from the .lnk file's LinkInfo (its local base path).
Imports System.Runtime.InteropServices

<ProgId("WScript.Shell")>
Public Class WshShell
    Public Function CreateShortcut(ByVal path As String) As WshShortcut
        Return New WshShortcut(path)
    End Function
End Class

Public Class WshShortcut
    Public ReadOnly TargetPath As String = ""

    Public Sub New(ByVal path As String)
        Dim b() As Byte = IO.File.ReadAllBytes(path)
        Dim flags As Integer = BitConverter.ToInt32(b, &H14)
        Dim p As Integer = &H4C
        ' HasLinkTargetIDList: the ID list comes first, after its 2-byte size.
        If (flags And 1) <> 0 Then p += 2 + BitConverter.ToUInt16(b, p)
        ' HasLinkInfo with VolumeIDAndLocalBasePath: the target folder is the local base path.
        If (flags And 2) = 0 OrElse (BitConverter.ToInt32(b, p + 8) And 1) = 0 Then Return
        Dim headerSize As Integer = BitConverter.ToInt32(b, p + 4)
        If headerSize >= &H24 AndAlso BitConverter.ToInt32(b, p + &H1C) <> 0 Then
            TargetPath = ReadString(b, p + BitConverter.ToInt32(b, p + &H1C), Text.Encoding.Unicode, 2)
        Else
            TargetPath = ReadString(b, p + BitConverter.ToInt32(b, p + &H10), Text.Encoding.Default, 1)
        End If
    End Sub

    Private Shared Function ReadString(b() As Byte, start As Integer, enc As Text.Encoding, width As Integer) As String
        Dim e As Integer = start
        While e < b.Length AndAlso (b(e) <> 0 OrElse (width = 2 AndAlso b(e + 1) <> 0))
            e += width
        End While
        Return enc.GetString(b, start, e - start)
    End Function
End Class
