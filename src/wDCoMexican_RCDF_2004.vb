Imports System.Runtime.CompilerServices
Imports System.Runtime.InteropServices

''' <summary>
'''   Version RCDF-2004 concrete frame design preferences and overwrites.
''' </summary>
<ComVisibleAttribute(True)>
<ClassInterface(ClassInterfaceType.None)>
Friend Class wDCoMexican_RCDF_2004
    Inherits cWrapper(Of cDCoMexican_RCDF_2004)
    Implements cDCoMexican_RCDF_2004

    ''' <summary>
    ''' Private, so reached only through a cDCoMexican_RCDF_2004 reference; ByRef Value and
    ''' ProgDet return the inner outputs.
    ''' </summary>
    Private Function GetOverwrite(ByVal Name As String, ByVal Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer Implements cDCoMexican_RCDF_2004.GetOverwrite
        Return ObjInner.GetOverwrite(Name, Item, Value, ProgDet)
    End Function

    ''' <summary>
    ''' The integer status is the inner call's own result, and Value is written by that call.
    ''' </summary>
    Private Function GetPreference(ByVal Item As Integer, ByRef Value As Double) As Integer Implements cDCoMexican_RCDF_2004.GetPreference
        Return ObjInner.GetPreference(Item, Value)
    End Function

    ''' <summary>
    ''' When the caller omits ItemType, eItemType.Objects is forwarded unchanged.
    ''' </summary>
    Private Function SetOverwrite(ByVal Name As String, ByVal Item As Integer, ByVal Value As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer Implements cDCoMexican_RCDF_2004.SetOverwrite
        Return ObjInner.SetOverwrite(Name, Item, Value, ItemType)
    End Function

    ''' <summary>
    ''' Item and Value arrive at the inner call unchecked, and any exception there reaches the
    ''' caller.
    ''' </summary>
    Private Function SetPreference(ByVal Item As Integer, ByVal Value As Double) As Integer Implements cDCoMexican_RCDF_2004.SetPreference
        Return ObjInner.SetPreference(Item, Value)
    End Function

    ''' <summary>
    ''' objInner and version are passed unchanged to the cWrapper base constructor.
    ''' </summary>
    Public Sub New(ByVal objInner As Object, ByVal version As Double)
        MyBase.New(objInner, version)
    End Sub
End Class
