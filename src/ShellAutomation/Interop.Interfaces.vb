Namespace ShellAutomation

    ''' <summary>
    ''' Declares no members; implementing it adds nothing a caller can use through this type.
    ''' </summary>
    Public Interface AutomationBase
    End Interface

    Public Interface ShortcutBase
    End Interface

    Public Interface ExecBase
    End Interface

    ''' <summary>
    ''' Gives the size twice, as a Count method and as a read-only length property, and removes an
    ''' item by name rather than by position.
    ''' </summary>
    Public Interface IItemCollection
        Function Count() As Integer
        ReadOnly Property length() As Integer
        Function GetEnumerator() As System.Collections.IEnumerator
        Sub Remove(ByVal name As String)
    End Interface

    Public Interface IObjectCollection
        Function Count() As Integer
        ReadOnly Property length() As Integer
        Function GetEnumerator() As System.Collections.IEnumerator
        Sub Remove(ByVal name As String)
    End Interface

    ''' <summary>
    ''' Save takes no argument, so where it writes is set by state the object already holds, not by
    ''' the caller.
    ''' </summary>
    Public Interface IShortcutFile
        ReadOnly Property FullName() As String
        Property TargetPath() As String
        Sub Load(ByVal path As String)
        Sub Save()
    End Interface

    Public Interface IUrlShortcutFile
        ReadOnly Property FullName() As String
        Property TargetPath() As String
        Sub Load(ByVal path As String)
        Sub Save()
    End Interface

    ''' <summary>
    ''' Running is the zero value, so an ExecStatus that was never assigned reads as Running.
    ''' </summary>
    Public Enum ExecStatus
        Running = 0
        Finished = 1
        Failed = 2
    End Enum

    Public Interface IExecStream
    End Interface

    ''' <summary>
    ''' The three streams are typed IExecStream, which declares no members.
    ''' </summary>
    Public Interface IScriptExecution
        ReadOnly Property Status() As ExecStatus
        ReadOnly Property StdIn() As IExecStream
        ReadOnly Property StdOut() As IExecStream
        ReadOnly Property StdErr() As IExecStream
        ReadOnly Property ProcessID() As Integer
        ReadOnly Property ExitCode() As Integer
        Sub Terminate()
    End Interface

    Public Interface IShortcutCreator
        ''' <summary>
        ''' ShortcutCreator reads path as an existing Shell Link file and returns a TargetPath that
        ''' is empty when the link has no LinkInfo flag.
        ''' </summary>
        Function CreateShortcut(ByVal path As String) As IShortcut
    End Interface

    Public Interface IShortcut
        ReadOnly Property TargetPath() As String
    End Interface

End Namespace
