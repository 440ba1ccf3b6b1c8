' Stand-in for the host application's kernel library: only the members the record classes call.

''' <summary>
''' Base of the record classes. Each instance keeps the values given to SetPropertyValue under
''' their names, as given, with no width, range or type check.
''' </summary>
Public Class SolomonDataObject
    Private ReadOnly values As New Dictionary(Of String, Object)

    ''' <summary>
    ''' The value last set under name, or Nothing for a name never set.
    ''' </summary>
    Public Function GetPropertyValue(name As String) As Object
        Dim value As Object = Nothing
        values.TryGetValue(name, value)
        Return value
    End Function

    Public Sub SetPropertyValue(name As String, value As Object)
        values(name) = value
    End Sub
End Class
