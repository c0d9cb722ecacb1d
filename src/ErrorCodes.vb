''' <summary>
''' 오류 코드 상수
''' </summary>
Friend Class ErrorCodes

    ''' <summary>
    ''' Each constant's value is the number in its name, forming the consecutive range 1600 through
    ''' 1610 with no gaps.
    ''' </summary>
    Public Const ErrorCode1600 As Integer = 1600
    Public Const ErrorCode1601 As Integer = 1601
    Public Const ErrorCode1602 As Integer = 1602
    Public Const ErrorCode1603 As Integer = 1603
    Public Const ErrorCode1604 As Integer = 1604
    Public Const ErrorCode1605 As Integer = 1605
    Public Const ErrorCode1606 As Integer = 1606
    Public Const ErrorCode1607 As Integer = 1607
    Public Const ErrorCode1608 As Integer = 1608
    Public Const ErrorCode1609 As Integer = 1609
    Public Const ErrorCode1610 As Integer = 1610

End Class
