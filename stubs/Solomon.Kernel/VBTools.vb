' Stand-in for the host application's kernel library: only the members the Init routines call.
' It keeps a record of what was registered and allocated; there is no database behind it.

Public Module VBTools
    ''' <summary>
    ''' What SetAddr registered, by level and buffer name.
    ''' </summary>
    Public ReadOnly Addresses As New Dictionary(Of (Level As Short, BufferName As String), (Buffer As Object, NullBuffer As Object))

    ''' <summary>
    ''' What SqlCursorEx allocated, by cursor handle.
    ''' </summary>
    Public ReadOnly Cursors As New Dictionary(Of Short, (CursorName As String, Level As Short, Tables As String, UpdateTables As String))

    Private lastHandle As Short

    Public Sub SetAddr(level As Short, bufferName As String, buffer As Object, nullBuffer As Object)
        Addresses((level, bufferName)) = (buffer, nullBuffer)
    End Sub

    ''' <summary>
    ''' Sets cursor to a new handle, never 0 and never one handed out before.
    ''' </summary>
    Public Sub SqlCursorEx(ByRef cursor As Short, level As Short, cursorName As String, tables As String, updateTables As String)
        lastHandle += 1S
        cursor = lastHandle
        Cursors(cursor) = (cursorName, level, tables, updateTables)
    End Sub
End Module
