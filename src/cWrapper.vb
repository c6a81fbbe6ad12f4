''' <summary>
''' Base of the design code wrappers. ObjInner is the analysis program's own object for the code,
''' typed as the code's interface T; every wrapper call is forwarded to it.
''' </summary>
Friend MustInherit Class cWrapper(Of T)
    Protected ReadOnly ObjInner As T

    ''' <summary>
    ''' objInner must implement T. version is taken as the wrappers pass it, and not kept.
    ''' </summary>
    Protected Sub New(ByVal objInner As Object, ByVal version As Double)
        Me.ObjInner = CType(objInner, T)
    End Sub
End Class
