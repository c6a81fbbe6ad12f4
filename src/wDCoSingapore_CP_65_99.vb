Imports System.Runtime.CompilerServices
Imports System.Runtime.InteropServices

''' <summary>
'''  Version CP 65-99 concrete frame design preferences and overwrites.
'''  This code is obsolete and it is not recommended for new designs.
''' </summary>
<ComVisibleAttribute(True)>
<ClassInterface(ClassInterfaceType.None)>
Friend Class wDCoSingapore_CP_65_99
    Inherits cWrapper(Of cDCoSingapore_CP_65_99)
    Implements cDCoSingapore_CP_65_99

    ''' <summary>
    ''' Private, so reached only through a cDCoSingapore_CP_65_99 reference; ByRef Value and
    ''' ProgDet receive the inner call's outputs.
    ''' </summary>
    Private Function GetOverwrite(ByVal Name As String, ByVal Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer Implements cDCoSingapore_CP_65_99.GetOverwrite
        Return ObjInner.GetOverwrite(Name, Item, Value, ProgDet)
    End Function

    ''' <summary>
    ''' The status code is returned exactly as the inner GetPreference gives it.
    ''' </summary>
    Private Function GetPreference(ByVal Item As Integer, ByRef Value As Double) As Integer Implements cDCoSingapore_CP_65_99.GetPreference
        Return ObjInner.GetPreference(Item, Value)
    End Function

    ''' <summary>
    ''' A call without the fourth argument sends eItemType.Objects as ItemType.
    ''' </summary>
    Private Function SetOverwrite(ByVal Name As String, ByVal Item As Integer, ByVal Value As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer Implements cDCoSingapore_CP_65_99.SetOverwrite
        Return ObjInner.SetOverwrite(Name, Item, Value, ItemType)
    End Function

    ''' <summary>
    ''' Item and Value are forwarded unchecked, and inner exceptions propagate to the caller.
    ''' </summary>
    Private Function SetPreference(ByVal Item As Integer, ByVal Value As Double) As Integer Implements cDCoSingapore_CP_65_99.SetPreference
        Return ObjInner.SetPreference(Item, Value)
    End Function

    ''' <summary>
    ''' objInner and version pass unchanged to the cWrapper base constructor, and no fields are
    ''' declared here.
    ''' </summary>
    Public Sub New(ByVal objInner As Object, ByVal version As Double)
        MyBase.New(objInner, version)
    End Sub
End Class
