Imports System.IO
Imports System.Reflection
Imports System.Text

<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

''' <summary>
''' Shows a HashTool.MainForm and drives it as a user would. While an action runs, a timer answers the
''' dialogs it opens: a file dialog gets a file name typed and its Open/Save button pressed, a message box
''' is read into Messages and its button pressed.
''' </summary>
Friend Class FormDriver
    Implements IDisposable

    Public ReadOnly Window As New HashTool.MainForm
    Public ReadOnly Messages As New List(Of String)
    Public ReadOnly Folder As String = Path.Combine(Path.GetTempPath(), Path.GetRandomFileName())

    Public Sub New()
        Directory.CreateDirectory(Folder)
        Window.Show()
    End Sub

    Public Function WriteFile(ByVal name As String, ByVal ParamArray lines As String()) As String
        Dim filePath As String = Path.Combine(Folder, name)
        File.WriteAllLines(filePath, lines)
        Return filePath
    End Function

    ''' <summary>Writes a Shell Link file whose LinkInfo holds target as its local base path.</summary>
    Public Function WriteShortcut(ByVal name As String, ByVal target As String) As String
        Dim filePath As String = Path.Combine(Folder, name)
        Dim targetBytes As Byte() = Encoding.Default.GetBytes(target)
        Using writer As New BinaryWriter(File.Create(filePath))
            writer.Write(&H4C)
            writer.Write(New Byte(15) {})
            writer.Write(3) 'LinkFlags: HasLinkTargetIDList, HasLinkInfo
            writer.Write(New Byte(51) {})
            writer.Write(CShort(4)) : writer.Write(New Byte(3) {}) 'an ID list that a reader skips
            writer.Write(28 + targetBytes.Length + 2) 'LinkInfo: size, header size, flags, volume ID offset,
            writer.Write(28) : writer.Write(1) : writer.Write(0) 'local base path offset, network offset, suffix offset
            writer.Write(28) : writer.Write(0) : writer.Write(28 + targetBytes.Length + 1)
            writer.Write(targetBytes) : writer.Write(New Byte(1) {})
        End Using
        Return filePath
    End Function

    Public Sub Answering(ByVal action As Action, Optional ByVal fileName As String = Nothing)
        Using timer As New Timer With {.Interval = 50}
            AddHandler timer.Tick, Sub() AnswerDialogs(fileName)
            timer.Start()
            action()
        End Using
    End Sub

    Public Sub Drop(ByVal filePath As String)
        Dim args As New DragEventArgs(New DataObject(DataFormats.FileDrop, New String() {filePath}), 0, 0, 0, DragDropEffects.Copy, DragDropEffects.Copy)
        Dim onDragDrop As MethodInfo = GetType(Form).GetMethod("OnDragDrop", BindingFlags.Instance Or BindingFlags.NonPublic)
        Answering(Sub() onDragDrop.Invoke(Window, New Object() {args}))
    End Sub

    Private Sub AnswerDialogs(ByVal fileName As String)
        For Each dialog As Form In Application.OpenForms.Cast(Of Form)().ToArray()
            Dim buttons = AllControls(dialog).OfType(Of Button)()
            If dialog Is Window OrElse Not dialog.Visible OrElse Not buttons.Any() Then Continue For
            Dim messageText As FieldInfo = dialog.GetType().GetField("msgbox_text", BindingFlags.Instance Or BindingFlags.NonPublic)
            If messageText IsNot Nothing Then
                Messages.Add(dialog.Text & ": " & CStr(messageText.GetValue(dialog)))
                buttons.First().PerformClick()
            Else
                AllControls(dialog).OfType(Of ComboBox)().First(Function(box) box.Visible AndAlso box.DropDownStyle = ComboBoxStyle.DropDown).Text = fileName
                buttons.First(Function(button) button.Text = "Open" OrElse button.Text = "Save").PerformClick()
            End If
        Next
    End Sub

    Private Shared Function AllControls(ByVal parent As Control) As IEnumerable(Of Control)
        Return parent.Controls.Cast(Of Control)().SelectMany(Function(child) {child}.Concat(AllControls(child)))
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Window.Dispose()
        Directory.Delete(Folder, True)
    End Sub
End Class
