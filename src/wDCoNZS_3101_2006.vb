Imports System.Runtime.CompilerServices
Imports System.Runtime.InteropServices

''' <summary>
'''   Version 2006 concrete frame design preferences and overwrites.
''' </summary>
<ComVisibleAttribute(True)>
<ClassInterface(ClassInterfaceType.None)>
Friend Class wDCoNZS_3101_2006
    Inherits cWrapper(Of cDCoNZS_3101_2006)
    Implements cDCoNZS_3101_2006

    ''' <summary>
    ''' Reached only through a cDCoNZS_3101_2006 reference; Value and ProgDet come back holding
    ''' the inner call's writes.
    ''' </summary>
    Private Function GetOverwrite(ByVal Name As String, ByVal Item As Integer, ByRef Value As Double, ByRef ProgDet As Boolean) As Integer Implements cDCoNZS_3101_2006.GetOverwrite
        Return ObjInner.GetOverwrite(Name, Item, Value, ProgDet)
    End Function

    ''' <summary>
    ''' The inner status and Value pass back to the caller without any change here.
    ''' </summary>
    Private Function GetPreference(ByVal Item As Integer, ByRef Value As Double) As Integer Implements cDCoNZS_3101_2006.GetPreference
        Return ObjInner.GetPreference(Item, Value)
    End Function

    ''' <summary>
    ''' An omitted ItemType is forwarded as eItemType.Objects, and Name is not checked.
    ''' </summary>
    Private Function SetOverwrite(ByVal Name As String, ByVal Item As Integer, ByVal Value As Double, Optional ByVal ItemType As eItemType = eItemType.Objects) As Integer Implements cDCoNZS_3101_2006.SetOverwrite
        Return ObjInner.SetOverwrite(Name, Item, Value, ItemType)
    End Function

    ''' <summary>
    ''' There is no validation and no exception handling, so the inner object decides success.
    ''' </summary>
    Private Function SetPreference(ByVal Item As Integer, ByVal Value As Double) As Integer Implements cDCoNZS_3101_2006.SetPreference
        Return ObjInner.SetPreference(Item, Value)
    End Function

    ''' <summary>
    ''' Both arguments go straight to cWrapper, and the class stores nothing itself.
    ''' </summary>
    Public Sub New(ByVal objInner As Object, ByVal version As Double)
        MyBase.New(objInner, version)
    End Sub
End Class
