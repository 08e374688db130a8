' Declares managed wrappers for COM classes: two named-item collections, two shortcut-file objects
' and a handle on a started process. Each class is marked ComImport with ClassInterfaceType.None,
' and every member body is empty and flagged InternalCall, so the runtime forwards each call to
' the underlying COM object through the implemented interface instead of running managed code.
' DispId values fix each member's dispatch slot for late-bound callers. The collections expose the
' standard new-enum slot, which lets For Each walk them.
Imports System.Reflection
Imports System.Runtime.CompilerServices
Imports System.Runtime.InteropServices

Namespace ShellAutomation

    ''' <summary>
    ''' The Guid names the COM class to create, and ClassInterfaceType.None means no extra class
    ''' interface is generated, so only the listed interfaces are exposed.
    ''' </summary>
    <ComImport(), ClassInterface(ClassInterfaceType.None), Guid("F48229AF-E28C-42B5-BB92-E114E62BDD54"), ComVisible(True)>
    Public Class ItemCollection
        Implements AutomationBase, IItemCollection, System.Collections.IEnumerable

        ''' <summary>
        ''' Count is a method in slot 1, while length is a read-only property in slot 2, so callers
        ''' bound by DispId must use the matching number for each.
        ''' </summary>
        <MethodImpl(MethodImplOptions.InternalCall), DispId(1)>
        Public Overridable Function Count() As Integer Implements IItemCollection.Count
        End Function

        <DispId(2)>
        Public Overridable ReadOnly Property length() As Integer Implements IItemCollection.length
            <MethodImpl(MethodImplOptions.InternalCall), DispId(2)>
            Get
            End Get
        End Property

        ''' <summary>
        ''' DispId -4 is the standard new-enum slot. The custom marshaler wraps the IEnumVARIANT
        ''' returned there as a managed IEnumerator, which lets this one method also satisfy
        ''' System.Collections.IEnumerable.
        ''' </summary>
        <MethodImpl(MethodImplOptions.InternalCall), DispId(-4)>
        Public Overridable Function GetEnumerator() As <MarshalAs(UnmanagedType.CustomMarshaler, MarshalType:="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")> System.Collections.IEnumerator Implements IItemCollection.GetEnumerator, System.Collections.IEnumerable.GetEnumerator
        End Function

        ''' <summary>
        ''' The name goes to the COM object as a BSTR, and the COM object decides what to do with an
        ''' unknown name. A failing HRESULT surfaces as a managed exception.
        ''' </summary>
        <MethodImpl(MethodImplOptions.InternalCall), DispId(1001)>
        Public Overridable Sub Remove(<[In](), MarshalAs(UnmanagedType.BStr)> ByVal name As String) Implements IItemCollection.Remove
        End Sub
    End Class

    ''' <summary>
    ''' Has the same members and DispIds as ItemCollection but binds to a different COM class and
    ''' interface. TypeLibType FHidden only hides it from type-library browsers and does not change
    ''' how calls work.
    ''' </summary>
    <ComImport(), ClassInterface(ClassInterfaceType.None), Guid("F935DC2A-1CF0-11D0-ADB9-00C04FD58A0B"), TypeLibType(TypeLibTypeFlags.FHidden), ComVisible(True)>
    Public Class ObjectCollection
        Implements AutomationBase, IObjectCollection, System.Collections.IEnumerable

        <MethodImpl(MethodImplOptions.InternalCall), DispId(1)>
        Public Overridable Function Count() As Integer Implements IObjectCollection.Count
        End Function

        <DispId(2)>
        Public Overridable ReadOnly Property length() As Integer Implements IObjectCollection.length
            <MethodImpl(MethodImplOptions.InternalCall), DispId(2)>
            Get
            End Get
        End Property

        <MethodImpl(MethodImplOptions.InternalCall), DispId(-4)>
        Public Overridable Function GetEnumerator() As <MarshalAs(UnmanagedType.CustomMarshaler, MarshalType:="System.Runtime.InteropServices.CustomMarshalers.EnumeratorToEnumVariantMarshaler, CustomMarshalers, Version=2.0.0.0, Culture=neutral, PublicKeyToken=b03f5f7f11d50a3a")> System.Collections.IEnumerator Implements IObjectCollection.GetEnumerator, System.Collections.IEnumerable.GetEnumerator
        End Function

        <MethodImpl(MethodImplOptions.InternalCall), DispId(1001)>
        Public Overridable Sub Remove(<[In](), MarshalAs(UnmanagedType.BStr)> ByVal name As String) Implements IObjectCollection.Remove
        End Sub
    End Class

    ''' <summary>
    ''' DefaultMember("FullName") together with DispId 0, the standard value slot, makes FullName
    ''' the default member, so late-bound code that reads the object itself gets the full name.
    ''' </summary>
    <ComImport(), ClassInterface(ClassInterfaceType.None), DefaultMember("FullName"), Guid("50E13488-6F1E-4450-96B0-873755403955"), ComVisible(True)>
    Public Class ShortcutFile
        Implements ShortcutBase, IShortcutFile

        <DispId(0)>
        Public Overridable ReadOnly Property FullName() As <MarshalAs(UnmanagedType.BStr)> String Implements IShortcutFile.FullName
            <MethodImpl(MethodImplOptions.InternalCall), DispId(0)>
            Get
            End Get
        End Property

        ''' <summary>
        ''' The getter and setter share DispId 1005 because IDispatch tells them apart by the
        ''' property-get versus property-put flag, so both accessors must keep the same number.
        ''' </summary>
        <DispId(1005)>
        Public Overridable Property TargetPath() As <MarshalAs(UnmanagedType.BStr)> String Implements IShortcutFile.TargetPath
            <MethodImpl(MethodImplOptions.InternalCall), DispId(1005)>
            Get
            End Get
            <MethodImpl(MethodImplOptions.InternalCall), DispId(1005)>
            Set(<[In](), MarshalAs(UnmanagedType.BStr)> ByVal value As String)
            End Set
        End Property

        ''' <summary>
        ''' FHidden hides Load from type-library browsers, but it can still be called. Its DispId
        ''' 2000 and Save's 2001 match those in UrlShortcutFile, so late-bound code can drive either
        ''' type by the same numbers.
        ''' </summary>
        <MethodImpl(MethodImplOptions.InternalCall), DispId(2000), TypeLibFunc(TypeLibFuncFlags.FHidden)>
        Public Overridable Sub Load(<[In](), MarshalAs(UnmanagedType.BStr)> ByVal path As String) Implements IShortcutFile.Load
        End Sub

        <MethodImpl(MethodImplOptions.InternalCall), DispId(2001)>
        Public Overridable Sub Save() Implements IShortcutFile.Save
        End Sub
    End Class

    ''' <summary>
    ''' Mirrors ShortcutFile member for member with the same DispIds, but binds to another COM class
    ''' through IUrlShortcutFile and is hidden from type-library browsers.
    ''' </summary>
    <ComImport(), TypeLibType(TypeLibTypeFlags.FHidden), ClassInterface(ClassInterfaceType.None), DefaultMember("FullName"), Guid("F935DC2C-1CF0-11D0-ADB9-00C04FD58A0B"), ComVisible(True)>
    Public Class UrlShortcutFile
        Implements ShortcutBase, IUrlShortcutFile

        <DispId(0)>
        Public Overridable ReadOnly Property FullName() As <MarshalAs(UnmanagedType.BStr)> String Implements IUrlShortcutFile.FullName
            <MethodImpl(MethodImplOptions.InternalCall), DispId(0)>
            Get
            End Get
        End Property

        <DispId(1005)>
        Public Overridable Property TargetPath() As <MarshalAs(UnmanagedType.BStr)> String Implements IUrlShortcutFile.TargetPath
            <MethodImpl(MethodImplOptions.InternalCall), DispId(1005)>
            Get
            End Get
            <MethodImpl(MethodImplOptions.InternalCall), DispId(1005)>
            Set(<[In](), MarshalAs(UnmanagedType.BStr)> ByVal value As String)
            End Set
        End Property

        <MethodImpl(MethodImplOptions.InternalCall), DispId(2000), TypeLibFunc(TypeLibFuncFlags.FHidden)>
        Public Overridable Sub Load(<[In](), MarshalAs(UnmanagedType.BStr)> ByVal path As String) Implements IUrlShortcutFile.Load
        End Sub

        <MethodImpl(MethodImplOptions.InternalCall), DispId(2001)>
        Public Overridable Sub Save() Implements IUrlShortcutFile.Save
        End Sub
    End Class

    ''' <summary>
    ''' Wraps one started process. Status reports its state, and the three stream properties give
    ''' its standard input, output and error. Terminate is the only member that acts on the process
    ''' rather than reading from it.
    ''' </summary>
    <ComImport(), Guid("08FED191-BE19-11D3-A28B-00104BD35090"), ClassInterface(ClassInterfaceType.None), ComVisible(True)>
    Public Class ScriptExecution
        Implements ExecBase, IScriptExecution

        ''' <summary>
        ''' ComAliasName records that the managed ExecStatus enum stands for the type library's
        ''' WshExecStatus, so the value from slot 1 is read as that enum.
        ''' </summary>
        <DispId(1), ComAliasName("IWshRuntimeLibrary.WshExecStatus")>
        Public Overridable ReadOnly Property Status() As <ComAliasName("IWshRuntimeLibrary.WshExecStatus")> ExecStatus Implements IScriptExecution.Status
            <MethodImpl(MethodImplOptions.InternalCall), DispId(1)>
            Get
            End Get
        End Property

        ''' <summary>
        ''' Each stream comes back as a COM interface pointer wrapped as IExecStream. StdIn, StdOut
        ''' and StdErr use slots 3, 4 and 5.
        ''' </summary>
        <DispId(3)>
        Public Overridable ReadOnly Property StdIn() As <MarshalAs(UnmanagedType.Interface)> IExecStream Implements IScriptExecution.StdIn
            <MethodImpl(MethodImplOptions.InternalCall), DispId(3)>
            Get
            End Get
        End Property

        <DispId(4)>
        Public Overridable ReadOnly Property StdOut() As <MarshalAs(UnmanagedType.Interface)> IExecStream Implements IScriptExecution.StdOut
            <MethodImpl(MethodImplOptions.InternalCall), DispId(4)>
            Get
            End Get
        End Property

        <DispId(5)>
        Public Overridable ReadOnly Property StdErr() As <MarshalAs(UnmanagedType.Interface)> IExecStream Implements IScriptExecution.StdErr
            <MethodImpl(MethodImplOptions.InternalCall), DispId(5)>
            Get
            End Get
        End Property

        <DispId(6)>
        Public Overridable ReadOnly Property ProcessID() As Integer Implements IScriptExecution.ProcessID
            <MethodImpl(MethodImplOptions.InternalCall), DispId(6)>
            Get
            End Get
        End Property

        ''' <summary>
        ''' ProcessID and ExitCode are plain integers in slots 6 and 7. No managed code ties reading
        ''' ExitCode to Status, so any ordering rule comes from the COM object.
        ''' </summary>
        <DispId(7)>
        Public Overridable ReadOnly Property ExitCode() As Integer Implements IScriptExecution.ExitCode
            <MethodImpl(MethodImplOptions.InternalCall), DispId(7)>
            Get
            End Get
        End Property

        ''' <summary>
        ''' Terminate in slot 8 takes no arguments and returns nothing. A failing HRESULT from the
        ''' COM object is raised as a managed exception.
        ''' </summary>
        <MethodImpl(MethodImplOptions.InternalCall), DispId(8)>
        Public Overridable Sub Terminate() Implements IScriptExecution.Terminate
        End Sub
    End Class

End Namespace
