' Stand-in for Windows' Shell automation (Shell32, a COM library), which does not exist here.
' It has only what Form1.GetLnkTarget calls, and reads a shortcut's target from the .lnk file
' itself, in the Shell Link binary format.
Imports System.IO
Imports System.Text

Namespace Shell32

    Public Class Shell
        Public Function [NameSpace](folder As Object) As Folder
            Return New Folder(CStr(folder))
        End Function
    End Class

    Public Class Folder
        Private ReadOnly dir As String

        Friend Sub New(dir As String)
            Me.dir = dir
        End Sub

        Public Function Items() As FolderItems
            Return New FolderItems(dir)
        End Function
    End Class

    Public Class FolderItems
        Private ReadOnly dir As String

        Friend Sub New(dir As String)
            Me.dir = dir
        End Sub

        Public Function Item(name As Object) As FolderItem
            Return New FolderItem(System.IO.Path.Combine(dir, CStr(name)))
        End Function
    End Class

    Public Class FolderItem
        Public ReadOnly Property Path As String

        Friend Sub New(path As String)
            Me.Path = path
        End Sub

        Public ReadOnly Property GetLink As Object
            Get
                Return New ShellLinkObject(Path)
            End Get
        End Property
    End Class

    Public Class ShellLinkObject
        Public ReadOnly Property Target As FolderItem

        Friend Sub New(lnkPath As String)
            Dim data As Byte() = File.ReadAllBytes(lnkPath)
            ' The 76-byte header starts with its own size; LinkFlags stand at offset 20.
            If BitConverter.ToInt32(data, 0) <> 76 Then Throw New InvalidDataException("Not a shell link: " + lnkPath)
            Dim flags As Integer = BitConverter.ToInt32(data, 20)
            Dim info As Integer = 76
            ' HasLinkTargetIDList: the ID list, led by its 2-byte size, comes before the LinkInfo.
            If (flags And 1) <> 0 Then info += 2 + BitConverter.ToUInt16(data, info)
            ' HasLinkInfo, and in it VolumeIDAndLocalBasePath: else there is no local target to read.
            If (flags And 2) = 0 OrElse (BitConverter.ToInt32(data, info + 8) And 1) = 0 Then
                Throw New InvalidDataException("No local target in " + lnkPath)
            End If
            Target = New FolderItem(ReadString(data, info + BitConverter.ToInt32(data, info + 16)) + ReadString(data, info + BitConverter.ToInt32(data, info + 24)))
        End Sub

        Private Shared Function ReadString(data As Byte(), start As Integer) As String
            Dim last As Integer = Array.IndexOf(data, CByte(0), start)
            Return Encoding.Default.GetString(data, start, last - start)
        End Function
    End Class

End Namespace
