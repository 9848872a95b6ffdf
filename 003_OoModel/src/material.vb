''' <summary> object that holds materials info</summary>
<System.Serializable> Partial Public Class material

End Class
