Imports System.Runtime.CompilerServices
Imports System.Runtime.InteropServices

''' <summary>
'''  Version NTC 2008 concrete frame design preferences and overwrites.
''' </summary>
<ComVisibleAttribute(True)>
<ClassInterface(ClassInterfaceType.None)>
Friend Class wDCoItalianNTC2008C
    Inherits cWrapper(Of cDCoItalianNTC2008C)
    Implements cDCoItalianNTC2008C

    ''' <summary>
    ''' Private, so reached only through a cDCoItalianNTC2008C reference; ByRef Value and
    ''' ProgDet carry the inner outputs back.
    ''' </summary>
    Private Function GetOverwrite(ByVal Name As String, ByVal Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer Implements cDCoItalianNTC2008C.GetOverwrite
        Return ObjInner.GetOverwrite(Name, Item, Value, ProgDet)
    End Function

    ''' <summary>
    ''' The inner call's integer status and its written Value both pass straight back to the
    ''' caller.
    ''' </summary>
    Private Function GetPreference(ByVal Item As Integer, ByRef Value As Double) As Integer Implements cDCoItalianNTC2008C.GetPreference
        Return ObjInner.GetPreference(Item, Value)
    End Function

    ''' <summary>
    ''' A call without the fourth argument forwards eItemType.Objects as ItemType.
    ''' </summary>
    Private Function SetOverwrite(ByVal Name As String, ByVal Item As Integer, ByVal Value As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer Implements cDCoItalianNTC2008C.SetOverwrite
        Return ObjInner.SetOverwrite(Name, Item, Value, ItemType)
    End Function

    ''' <summary>
    ''' Item and Value are not checked here, and inner exceptions propagate to the caller.
    ''' </summary>
    Private Function SetPreference(ByVal Item As Integer, ByVal Value As Double) As Integer Implements cDCoItalianNTC2008C.SetPreference
        Return ObjInner.SetPreference(Item, Value)
    End Function

    ''' <summary>
    ''' objInner and version go unchanged to the cWrapper base constructor.
    ''' </summary>
    Public Sub New(ByVal objInner As Object, ByVal version As Double)
        MyBase.New(objInner, version)
    End Sub
End Class
