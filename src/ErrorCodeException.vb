''' <summary>
''' 오류 코드 예외
''' </summary>
''' <remarks></remarks>
Friend Class ErrorCodeException
    Inherits Exception

    ''' <summary>
    ''' The base message keeps its default, so this field is the only data carried.
    ''' </summary>
    Public Code As Integer

    ''' <summary>
    ''' 생성자
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New(ByVal returnCode As Integer)
        Me.Code = returnCode
    End Sub
End Class
