<System.Serializable> Partial Public Class geomTransf


End Class
