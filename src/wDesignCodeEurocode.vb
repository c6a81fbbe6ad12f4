Imports System.Runtime.CompilerServices
Imports System.Runtime.InteropServices

''' <summary>
'''  Version 2004 concrete frame and slab design preferences and overwrites.
''' </summary>
<ComVisibleAttribute(True)>
<ClassInterface(ClassInterfaceType.None)>
Friend Class wDCoEurocode_2_2004
    Inherits cWrapper(Of cDCoEurocode_2_2004)
    Implements cDCoEurocode_2_2004

    ''' <summary>
    ''' Value and ProgDet are ByRef, so the inner GetOverwrite's outputs land in the caller's
    ''' variables.
    ''' </summary>
    Private Function GetOverwrite(ByVal Name As String, ByVal Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer Implements cDCoEurocode_2_2004.GetOverwrite
        Return ObjInner.GetOverwrite(Name, Item, Value, ProgDet)
    End Function

    ''' <summary>
    ''' The integer status is returned exactly as the inner call produced it.
    ''' </summary>
    Private Function GetPreference(ByVal Item As Integer, ByRef Value As Double) As Integer Implements cDCoEurocode_2_2004.GetPreference
        Return ObjInner.GetPreference(Item, Value)
    End Function

    ''' <summary>
    ''' Leaving out ItemType sends eItemType.Objects; for example, SetOverwrite(name, item,
    ''' value) forwards Objects as the fourth argument.
    ''' </summary>
    Private Function SetOverwrite(ByVal Name As String, ByVal Item As Integer, ByVal Value As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer Implements cDCoEurocode_2_2004.SetOverwrite
        Return ObjInner.SetOverwrite(Name, Item, Value, ItemType)
    End Function

    ''' <summary>
    ''' Item and Value are forwarded without a range check, and any exception from the inner
    ''' call reaches the caller.
    ''' </summary>
    Private Function SetPreference(ByVal Item As Integer, ByVal Value As Double) As Integer Implements cDCoEurocode_2_2004.SetPreference
        Return ObjInner.SetPreference(Item, Value)
    End Function

    ''' <summary>
    ''' objInner and version pass unchanged to the cWrapper base constructor.
    ''' </summary>
    Public Sub New(ByVal objInner As Object, ByVal version As Double)
        MyBase.New(objInner, version)
    End Sub
End Class

''' <summary>
'''  Version CP 2013 concrete frame and slab design preferences and overwrites.
''' </summary>
<ComVisibleAttribute(True)>
<ClassInterface(ClassInterfaceType.None)>
Friend Class wDCoHong_Kong_CP_2013
    Inherits cWrapper(Of cDCoHong_Kong_CP_2013)
    Implements cDCoHong_Kong_CP_2013

    ''' <summary>
    ''' Private, so this member is reachable only through a cDCoHong_Kong_CP_2013 reference; COM
    ''' clients see only that interface because the class interface type is None.
    ''' </summary>
    Private Function GetOverwrite(ByVal Name As String, ByVal Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer Implements cDCoHong_Kong_CP_2013.GetOverwrite
        Return ObjInner.GetOverwrite(Name, Item, Value, ProgDet)
    End Function

    ''' <summary>
    ''' The caller's Value receives whatever the inner GetPreference writes, and the status
    ''' comes back unchanged.
    ''' </summary>
    Private Function GetPreference(ByVal Item As Integer, ByRef Value As Double) As Integer Implements cDCoHong_Kong_CP_2013.GetPreference
        Return ObjInner.GetPreference(Item, Value)
    End Function

    ''' <summary>
    ''' Name is forwarded as given, and an omitted ItemType becomes eItemType.Objects.
    ''' </summary>
    Private Function SetOverwrite(ByVal Name As String, ByVal Item As Integer, ByVal Value As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer Implements cDCoHong_Kong_CP_2013.SetOverwrite
        Return ObjInner.SetOverwrite(Name, Item, Value, ItemType)
    End Function

    ''' <summary>
    ''' Nothing is validated or stored here; the inner object alone acts on the setting.
    ''' </summary>
    Private Function SetPreference(ByVal Item As Integer, ByVal Value As Double) As Integer Implements cDCoHong_Kong_CP_2013.SetPreference
        Return ObjInner.SetPreference(Item, Value)
    End Function

    ''' <summary>
    ''' This constructor matches the Eurocode wrapper: both arguments go straight to cWrapper.
    ''' </summary>
    Public Sub New(ByVal objInner As Object, ByVal version As Double)
        MyBase.New(objInner, version)
    End Sub
End Class
