' Prints, for each resource name given, what each typed resource class gives back under that name.
Module Program
    Sub Main(args As String())
        ' Both typed resource classes are searched, so a name present in each prints two lines,
        ' one per class.
        Dim classes As Type() = {GetType(My.Resources.Resources), GetType(My.Resources.ObredexResource)}
        For Each name As String In args
            Dim found As Boolean = False
            For Each resourceClass As Type In classes
                ' Only public static properties match, and without IgnoreCase the lookup is
                ' case-sensitive, so a name must be given exactly as the property is spelled.
                Dim prop As PropertyInfo = resourceClass.GetProperty(name, BindingFlags.Public Or BindingFlags.Static)
                If prop Is Nothing Then Continue For
                found = True
                Console.WriteLine("{0}.{1}: {2}", resourceClass.Name, name, Describe(prop.GetValue(Nothing)))
            Next
            If Not found Then Console.WriteLine("{0}: not a resource", name)
        Next
    End Sub

    ''' <summary>
    ''' Joins the value's full type name with a size: a 16-pixel Bitmap takes the Image branch and
    ''' gives "System.Drawing.Bitmap, 16x16 pixels", while types outside the four branches fall back
    ''' to ToString.
    ''' </summary>
    Private Function Describe(value As Object) As String
        If value Is Nothing Then Return "Nothing"
        Dim size As String
        If TypeOf value Is Image Then
            size = CType(value, Image).Width & "x" & CType(value, Image).Height & " pixels"
        ElseIf TypeOf value Is Icon Then
            size = CType(value, Icon).Width & "x" & CType(value, Icon).Height & " pixels"
        ElseIf TypeOf value Is Byte() Then
            size = CType(value, Byte()).Length & " bytes"
        ElseIf TypeOf value Is Stream Then
            size = CType(value, Stream).Length & " bytes"
        Else
            size = value.ToString()
        End If
        Return value.GetType().FullName & ", " & size
    End Function
End Module
