' Defines an exception that carries an integer return code and an ordered list of detail values.
' AddDetail can extend the list after construction, and JoinDetails flattens it into one
' slash-separated string. Only the three-argument constructor sets an inner exception, and it
' passes an empty message.
Imports IPCammanager
Namespace Global.Errors
    ''' <summary>
    ''' 통합 예외 처리
    ''' </summary>
    ''' <remarks></remarks>
    Friend Class DetailedException
        Inherits Exception

        Private returnCode As Integer
        Private parameterList As ArrayList

        ''' <summary>
        ''' 생성자
        ''' </summary>
        ''' <remarks></remarks>
        Public Sub New()
            ' The parameterless form leaves the code at 0 and the list empty, so JoinDetails then
            ' returns an empty string.
            returnCode = 0
            parameterList = New ArrayList
        End Sub

        ''' <summary>
        ''' 생성자
        ''' </summary>
        ''' <param name="returnCode"></param>
        ''' <param name="parameters"></param>
        ''' <remarks></remarks>
        Public Sub New(ByVal returnCode As Integer, ByVal parameters() As Object)
            Me.returnCode = returnCode
            parameterList = New ArrayList

            ' The array is copied element by element, so later changes to the caller's array do
            ' not change the details; passing Nothing for the array makes For Each throw.
            For Each parameter As Object In parameters
                parameterList.Add(parameter)
            Next
        End Sub

        ''' <summary>
        ''' 생성자
        ''' </summary>
        ''' <param name="returnCode"></param>
        ''' <param name="parameters"></param>
        ''' <param name="e"></param>
        ''' <remarks></remarks>
        Public Sub New(ByVal returnCode As Integer, ByVal parameters() As Object, ByVal e As Exception)
            ' The cause stays reachable through InnerException, while the code and the details
            ' live in this class's own fields.
            MyBase.New("", e)
            Me.returnCode = returnCode
            parameterList = New ArrayList

            For Each parameter As Object In parameters
                parameterList.Add(parameter)
            Next
        End Sub

        ''' <summary>
        ''' 파라미터 추가
        ''' </summary>
        ''' <param name="parameter"></param>
        ''' <remarks></remarks>
        Public Sub AddDetail(ByVal parameter As Object)
            parameterList.Add(parameter)
        End Sub

        ''' <summary>
        ''' 리턴코드 가져옴
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function GetErrorCode() As Integer
            Return returnCode
        End Function

        ''' <summary>
        ''' 문자열 변환
        ''' </summary>
        ''' <returns></returns>
        ''' <remarks></remarks>
        Public Function JoinDetails() As String

            ' The separator is added before every item except the first. For example, details 5,
            ' "abc" and 7 give "5/abc/7", and a single detail gives its text alone.
            Dim isFirst As Boolean = True
            Dim result As String = ""

            For Each parameter As Object In parameterList
                If isFirst = False Then
                    result = result & "/"
                End If

                ' A Nothing detail throws a NullReferenceException when ToString is called on it.
                result = result & parameter.ToString()
                isFirst = False
            Next

            Return result
        End Function
    End Class
End Namespace
