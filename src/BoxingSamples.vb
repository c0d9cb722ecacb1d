''' <summary>
''' 기본 형식 박싱
''' </summary>
''' <remarks></remarks>
Friend Class BoxingSamples
    ''' <summary>
    ''' 박싱된 값
    ''' </summary>
    ''' <remarks></remarks>
    Private Shared boxedValue As Object

    ''' <summary>
    ''' 변수 선언
    ''' </summary>
    ''' <remarks></remarks>
    Public Shared Sub BoxAllPrimitives()
        ' Each local holds a zero-like value (False, zero, 'a'c), so only the conversions to
        ' Object matter, not the values.
        Dim boolVal As Boolean = False
        Dim charVal As Char = "a"c
        Dim byteVal As Byte = 0
        Dim sbyteVal As SByte = 0
        Dim shortVal As Short = 0
        Dim ushortVal As UShort = 0
        Dim intVal As Integer = 0
        Dim uintVal As UInteger = 0
        Dim longVal As Long = 0
        Dim ulongVal As ULong = 0

        Dim singleVal As Single = 0
        Dim doubleVal As Double = 0

        ' IntPtr and UIntPtr have no literals and are built through constructors; 0UI selects the
        ' UInteger overload of UIntPtr.
        Dim intPtrVal As IntPtr = New IntPtr(0)
        Dim uintPtrVal As UIntPtr = New UIntPtr(0UI)


        boxedValue = Nothing
        ' Each assignment of a value-type local to the Object field boxes it and replaces the
        ' previous box, so afterwards the field refers only to the boxed UIntPtr.
        boxedValue = boolVal
        boxedValue = charVal
        boxedValue = byteVal
        boxedValue = sbyteVal
        boxedValue = shortVal
        boxedValue = ushortVal
        boxedValue = intVal
        boxedValue = uintVal
        boxedValue = longVal
        boxedValue = ulongVal
        boxedValue = singleVal
        boxedValue = doubleVal
        boxedValue = intPtrVal
        boxedValue = uintPtrVal

    End Sub

End Class
