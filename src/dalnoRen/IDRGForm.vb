' Declares three read-only properties that an implementing form must expose.
Namespace dalnoRen
    Public Interface IDRGForm
        ReadOnly Property StartYmdChanged As Boolean
        ReadOnly Property GetStartYmd As String
        ReadOnly Property GetYmd As String
    End Interface
End Namespace
