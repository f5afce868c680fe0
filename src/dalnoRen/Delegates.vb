Namespace dalnoRen
    ''' <summary>
    ''' Any Sub that takes a tag and then a value fits this delegate.
    ''' </summary>
    Public Delegate Sub CellValueSetter(Of TTag, TValue)(tag As TTag, value As TValue)
    Public Delegate Sub CellRangeAction(Of T1, T2)(arg1 As T1, arg2 As T2)
    Public Delegate Function IntPairFunc(Of T1, T2, TResult)(arg1 As T1, arg2 As T2) As TResult
End Namespace
