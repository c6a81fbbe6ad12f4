Imports System.Runtime.CompilerServices
Imports System.Runtime.InteropServices

''' <summary>
'''  Version 2000 concrete frame design preferences and overwrites.  This code is obsolete and
'''  it is not recommended for new designs.
''' </summary>
<ComVisibleAttribute(True)>
<ClassInterface(ClassInterfaceType.None)>
Friend Class wDCoIndian_IS_456_2000
    Inherits cWrapper(Of cDCoIndian_IS_456_2000)
    Implements cDCoIndian_IS_456_2000

    ''' <summary>
    ''' Reachable only through a cDCoIndian_IS_456_2000 reference; Value and ProgDet return the
    ''' inner call's outputs to the caller.
    ''' </summary>
    Private Function GetOverwrite(ByVal Name As String, ByVal Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer Implements cDCoIndian_IS_456_2000.GetOverwrite
        Return ObjInner.GetOverwrite(Name, Item, Value, ProgDet)
    End Function

    ''' <summary>
    ''' The inner status code is returned untouched, and Value is filled by the inner call.
    ''' </summary>
    Private Function GetPreference(ByVal Item As Integer, ByRef Value As Double) As Integer Implements cDCoIndian_IS_456_2000.GetPreference
        Return ObjInner.GetPreference(Item, Value)
    End Function

    ''' <summary>
    ''' When ItemType is omitted, eItemType.Objects is forwarded.
    ''' </summary>
    Private Function SetOverwrite(ByVal Name As String, ByVal Item As Integer, ByVal Value As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer Implements cDCoIndian_IS_456_2000.SetOverwrite
        Return ObjInner.SetOverwrite(Name, Item, Value, ItemType)
    End Function

    ''' <summary>
    ''' There is no check and no exception handling, so inner failures reach the caller
    ''' directly.
    ''' </summary>
    Private Function SetPreference(ByVal Item As Integer, ByVal Value As Double) As Integer Implements cDCoIndian_IS_456_2000.SetPreference
        Return ObjInner.SetPreference(Item, Value)
    End Function

    ''' <summary>
    ''' Both arguments pass unchanged to the cWrapper base, and the class keeps no fields.
    ''' </summary>
    Public Sub New(ByVal objInner As Object, ByVal version As Double)
        MyBase.New(objInner, version)
    End Sub
End Class
