''' <summary>
''' Checks both record types by reflection: each declares 219 properties with binding indexes in
''' declaration order, positive widths only on text fields, and default starting values, and each
''' property keeps its own distinct value.
''' </summary>
Public Class RecordTests
    <Theory>
    <InlineData(GetType(soshipheader))>
    <InlineData(GetType(xsoshipheader))>
    Public Sub EachPropertyKeepsItsOwnValueAndIsBoundInOrder(recordType As Type)
        ' Inherited members are dropped, and sorting by metadata token puts the properties in
        ' declaration order.
        Dim properties = recordType.GetProperties().
            Where(Function(p) p.DeclaringType Is recordType).
            OrderBy(Function(p) p.MetadataToken).ToArray()
        Assert.Equal(219, properties.Length)
        Dim record = Activator.CreateInstance(recordType)
        ' A value of the property's type that no other property gets.
        Dim valueFor = Function(i As Integer) Convert.ChangeType(i + 1000 + If(properties(i).PropertyType Is GetType(Double), 0.5, 0), properties(i).PropertyType)

        For i = 0 To properties.Length - 1
            Dim p = properties(i)
            Dim binding = p.GetCustomAttribute(Of DataBindingAttribute)()
            Assert.Equal(i, binding.PropertyIndex)
            Assert.Equal(p.PropertyType Is GetType(String), binding.StringSize > 0)
            ' A field never set reads as its type's default: Nothing for text, 0 for numbers.
            If p.PropertyType Is GetType(String) Then Assert.Null(p.GetValue(record)) Else Assert.Equal(0D, Convert.ToDecimal(p.GetValue(record)))
            p.SetValue(record, valueFor(i))
        Next

        ' Values are read only after every property has been set, so two properties stored under
        ' one name would fail here because the later write overwrites the earlier one.
        For i = 0 To properties.Length - 1
            Assert.Equal(valueFor(i), properties(i).GetValue(record))
        Next
    End Sub
End Class
