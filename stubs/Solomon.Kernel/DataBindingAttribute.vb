' Stand-in for the host application's kernel library: only the members the record classes call.

''' <summary>
''' Marks a record property with its position and, for text fields, its width in characters.
''' </summary>
<AttributeUsage(AttributeTargets.Property)>
Public Class DataBindingAttribute
    Inherits Attribute

    Public Property PropertyIndex As Integer
    Public Property StringSize As Integer
End Class
