''' <summary>
''' Declares general callback delegate types taking zero, one or two Object arguments, either as
''' subs or as functions returning Object.
''' </summary>
Module modThreads
    Public Delegate Sub CallBackDelegate()
    Public Delegate Sub CallBackDelegate1(p1 As Object)
    Public Delegate Sub CallBackDelegate2(p1 As Object, p2 As Object)
    Public Delegate Function CallBackDelegateFunction() As Object
    Public Delegate Function CallBackDelegateFunction1(p1 As Object) As Object
    Public Delegate Function CallBackDelegateFunction2(p1 As Object, p2 As Object) As Object
End Module
