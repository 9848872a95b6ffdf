' Adds small serializable model types: direction cosines, face loads, temperature points, the
' Serializable attribute for floorPlane, and constraints that join a restraint to a master
' identifier.
Imports Newtonsoft.Json

<System.Serializable> Partial Public Class cosDir
    ''' <summary>
    ''' Single-precision components, used by floorLoad.direction and faceLoad.windNormal.
    ''' </summary>
    Public x As Single
    Public y As Single
    Public z As Single
End Class
<System.Serializable> Partial Public Class faceLoad

    ''' <summary>
    ''' A Double, like the key of modelIn.faceLoading.
    ''' </summary>
    Public ID As Double
    Public horizontal As Boolean
    Public els As List(Of String)
    Public elsOrtho As List(Of String)

    Public area As List(Of Double)
    Public factor As List(Of Double)
    Public influenceLen As List(Of Double)
    Public windNormal As List(Of cosDir)
    Public pitch As List(Of Double)
    Public lungMax As Double
    Public lungMin As Double
    ''' <summary> unordered values for masonry houses</summary>
    Public floorNodes As List(Of String)
End Class

<System.Serializable>
<System.Diagnostics.DebuggerDisplay("ID={ID} Temp={Temp}")>
Partial Public Class PointTemp
    Public ID As String
    Public Temp As Double
    Public read As Boolean
    ''' <summary>
    ''' Shares NrmTypeEnum with the stress and strain points, so unk (0) is what an unset
    ''' temperature point reports.
    ''' </summary>
    Public type As NrmTypeEnum
End Class

<System.Serializable> Partial Public Class floorPlane
End Class

<System.Serializable>
<System.Diagnostics.DebuggerDisplay("ID={ID} master={master} RF={isRigidFloor}")>
Partial Public Class constraint
    Public ID As String
    ''' <summary>
    ''' A restraint object held directly, while master is a plain string reference.
    ''' </summary>
    Public vinc As restraint
    Public master As String
    Public isRigidFloor As Boolean


End Class
