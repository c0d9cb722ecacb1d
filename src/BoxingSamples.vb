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
        Dim boolVal As Boolean = CType(False, Boolean)
        ' Converting the string "a" to Char takes its first character.
        Dim charVal As Char = CType("a", Char)
        Dim byteVal As Byte = CType(0, Byte)
        Dim sbyteVal As SByte = CType(0, SByte)
        Dim shortVal As Short = CType(0, Short)
        Dim ushortVal As UShort = CType(0, UShort)
        Dim intVal As Integer = CType(0, Integer)
        Dim uintVal As UInteger = CType(0, UInteger)
        Dim longVal As Long = CType(0, Long)
        Dim ulongVal As ULong = CType(0, ULong)

        Dim singleVal As Single = CType(0, Single)
        Dim doubleVal As Double = CType(0, Double)

        Dim intPtrVal As IntPtr = New IntPtr(0)
        Dim uintPtrVal As UIntPtr = New UIntPtr(0UI)


        boxedValue = Nothing
        ' Each assignment boxes the value into a new object and replaces the previous one; after
        ' the call the Shared field holds a boxed UIntPtr zero.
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
