' Builds and caches delegates over dynamically emitted methods, keyed by integer method IDs.
' GetOrCreateDelegate holds one lock for the whole request. It first asks FindDelegate for a
' delegate already made for this method and target object. Otherwise it reuses or emits the
' DynamicMethod for the ID, resolves the delegate type from a metadata token in this class's
' module, binds the delegate, and records it through AddHandle. After construction, both
' hashtables are read and written only from inside that lock.
Imports System.Reflection
Imports System.Reflection.Emit

''' <summary>
''' 델리게이트 관리자
''' </summary>
''' <remarks></remarks>
Friend Class DelegateCache
    ''' <summary>
    ''' 동기화 객체
    ''' </summary>
    ''' <remarks></remarks>
    Private lockObject As Object
    ''' <summary>
    ''' 메소드 델리게이트 관리자
    ''' </summary>
    ''' <remarks></remarks>
    Private methodDelegateManager As Hashtable
    ''' <summary>
    ''' 동적메소드 관리자
    ''' </summary>
    ''' <remarks></remarks>
    Private dynamicMethodManager As Hashtable

    ''' <summary>
    ''' 생성자
    ''' </summary>
    ''' <remarks></remarks>
    Public Sub New()
        '락 개체 생성
        lockObject = New Object

        '관리자 생성
        dynamicMethodManager = New Hashtable(1000, 0.5F)
        ' Initial capacity 1000 with load factor 0.5 keeps the tables sparse, trading memory for
        ' fewer bucket collisions.
        methodDelegateManager = New Hashtable(1000, 0.5F)

    End Sub

    ''' <summary>
    ''' 델리게이트 가져옴
    ''' </summary>
    ''' <param name="methodId"></param>
    ''' <param name="delegateTypeId"></param>
    ''' <param name="invokeObject"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Public Function GetOrCreateDelegate(ByVal methodId As Integer, _
                                        ByVal delegateTypeId As Integer, _
                                        ByVal invokeObject As Object) As [Delegate]

        Dim delegateToFill As [Delegate] = Nothing

        ' The lookup and the creation run under one lock, so two callers asking for the same
        ' method and target cannot both emit and store a delegate.
        SyncLock lockObject

            Dim tempDelegate As [Delegate] = FindDelegate(methodId, invokeObject)

            If tempDelegate IsNot Nothing Then
                ' Returning from inside SyncLock still releases the lock, so a cache hit needs no
                ' cleanup.
                Return tempDelegate
            End If

            '동적메소드 구함
            Dim dynamicMethod As DynamicMethod = _
                    CType(dynamicMethodManager(methodId), DynamicMethod)

            ' Emitted methods are cached per method ID apart from delegates, so a second target
            ' object for the same ID reuses the DynamicMethod and only makes a new delegate.
            If dynamicMethod Is Nothing Then
                Dim methodInfo As MethodSignature = _
                        SignatureResolver.GetMethodInfo(methodId)

                dynamicMethod = _
                        DynamicMethodEmitter.CreateDynamicMethod(methodId, _
                                                                 methodInfo)
                dynamicMethodManager(methodId) = dynamicMethod
            End If

            ' delegateTypeId is a metadata token resolved in the module that contains
            ' DelegateCache; an invalid token makes ResolveType throw before anything is cached
            ' for this delegate.
            Dim delegateType As Type = _
                    GetType(DelegateCache).Module.ResolveType(delegateTypeId)

            '델리게이트 생성
            If invokeObject Is Nothing Then
                ' Without a target the delegate is created unbound; with one, invokeObject is
                ' bound as the dynamic method's first argument.
                delegateToFill = _
                      dynamicMethod.CreateDelegate(delegateType)
            Else
                delegateToFill = _
                      dynamicMethod.CreateDelegate(delegateType, invokeObject)
            End If

            ' Only newly created delegates are recorded, keyed by the method ID and invokeObject
            ' pair.
            AddHandle(delegateToFill, methodId, invokeObject)

        End SyncLock

        Return delegateToFill
    End Function

    ''' <summary>
    ''' 델리게이트 추가
    ''' </summary>
    ''' <param name="delegateToAdd"></param>
    ''' <param name="methodId"></param>
    ''' <param name="invokeObject"></param>
    ''' <remarks></remarks>
    Private Sub AddHandle(ByVal delegateToAdd As [Delegate], _
                  ByVal methodId As Integer, _
                  ByVal invokeObject As Object)

        ' One DelegateList per method ID is created lazily on the first add.
        Dim delegateManager As DelegateList = _
                CType(methodDelegateManager(methodId), DelegateList)

        If (delegateManager Is Nothing) Then
            delegateManager = New DelegateList
            methodDelegateManager(methodId) = delegateManager
        End If

        delegateManager.Add(invokeObject, delegateToAdd)

    End Sub

    ''' <summary>
    ''' 델리게이트 찾기
    ''' </summary>
    ''' <param name="methodId"></param>
    ''' <param name="invokeObject"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Private Function FindDelegate(ByVal methodId As Integer, _
                  ByVal invokeObject As Object) As [Delegate]

        ' A Hashtable indexer returns Nothing for a missing key, so an unseen method ID yields
        ' Nothing here instead of throwing.
        Dim delegateManager As DelegateList = _
                CType(methodDelegateManager(methodId), DelegateList)

        If delegateManager Is Nothing Then
            Return Nothing
        End If

        Return delegateManager.Find(invokeObject)

    End Function
End Class
