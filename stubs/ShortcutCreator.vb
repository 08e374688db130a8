' Stand-in for the Windows shell's shortcut object, a COM class that these machines lack.
' CreateShortcut reads the Shell Link (.lnk) file at a path and returns its stored local target path.
Imports System.IO
Imports System.Text

Namespace ShellAutomation

    Public Class ShortcutCreator
        Implements IShortcutCreator

        Private Const HeaderSize As Integer = 76

        Public Function CreateShortcut(ByVal path As String) As IShortcut Implements IShortcutCreator.CreateShortcut
            Dim data As Byte() = File.ReadAllBytes(path)
            Dim linkFlags As Integer = BitConverter.ToInt32(data, 20)
            Dim linkInfo As Integer = HeaderSize
            If (linkFlags And 1) <> 0 Then
                linkInfo += 2 + BitConverter.ToUInt16(data, HeaderSize)
            End If
            Dim target As String = ""
            If (linkFlags And 2) <> 0 Then
                Dim pathStart As Integer = linkInfo + BitConverter.ToInt32(data, linkInfo + 16)
                Dim pathEnd As Integer = Array.IndexOf(data, CByte(0), pathStart)
                target = Encoding.Default.GetString(data, pathStart, pathEnd - pathStart)
            End If
            Return New Shortcut(target)
        End Function

        Private Class Shortcut
            Implements IShortcut

            Private ReadOnly _targetPath As String

            Public Sub New(ByVal targetPath As String)
                _targetPath = targetPath
            End Sub

            Public ReadOnly Property TargetPath() As String Implements IShortcut.TargetPath
                Get
                    Return _targetPath
                End Get
            End Property
        End Class

    End Class

End Namespace
