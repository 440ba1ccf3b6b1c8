Public Class InitTests
    <Fact>
    Public Sub InitSOShipHeaderRegistersBuffersAndAllocatesCursorOnlyWhenAsked()
        CheckInit(Sub(level, cursor) Init_SOShipHeader(level, cursor), 3, "SOShipHeader", bSOShipHeader, nSOShipHeader, Function() CSR_SOShipHeader)
    End Sub

    <Fact>
    Public Sub InitxSOShipHeaderRegistersBuffersAndAllocatesCursorOnlyWhenAsked()
        CheckInit(Sub(level, cursor) Init_xSOShipHeader(level, cursor), 5, "xSOShipHeader", bxSOShipHeader, nxSOShipHeader, Function() CSR_xSOShipHeader)
    End Sub

    ''' <summary>
    ''' Calls init at level with a cursor, then at level + 1 without, and reads what the kernel
    ''' recorded: the buffers under "b" &amp; table at both levels, and one cursor for the table.
    ''' </summary>
    Private Shared Sub CheckInit(init As Action(Of Short, Boolean), level As Short, table As String, buffer As Object, nullBuffer As Object, cursorHandle As Func(Of Short))
        init(level, True)
        Dim registered = VBTools.Addresses((level, "b" & table))
        Assert.Same(buffer, registered.Buffer)
        Assert.Same(nullBuffer, registered.NullBuffer)
        Dim handle = cursorHandle()
        Assert.NotEqual(0S, handle)
        Assert.Equal(("CSR_" & table, level, table, table), VBTools.Cursors(handle))

        init(level + 1S, False)
        Assert.Same(buffer, VBTools.Addresses((level + 1S, "b" & table)).Buffer)
        Assert.Equal(handle, cursorHandle())
    End Sub
End Class
