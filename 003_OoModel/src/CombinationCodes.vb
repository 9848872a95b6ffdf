' Holds combination names and coefficients: a module-level envelope name, envelope flag constants,
' a DataRow equality comparer driven by key columns, and comboCoeff, the set of partial and psi
' factors plus seismic case names that modelIn stores in comboCoe.
Public Module combo
    Public EnvName As String
End Module

Public Module comboCode
    ''' <summary>Inviluppo Massimo Flag</summary>
    Public Const envMax As String = "EnvMax"
    ''' <summary>Inviluppo Minimo Flag</summary>
    Public Const envMin As String = "EnvMin"
    Public Const envAll As String = "EnvAll"

    Partial Public Class CustomDataRowComparer
        Implements IEqualityComparer(Of DataRow)

        ''' <summary>
        ''' Column names the comparer works from. IEqualityComparer requires that rows it treats as
        ''' equal also get equal hash codes.
        ''' </summary>
        Private keyColumns As List(Of String)

        Public Sub New(keyColumns As IEnumerable(Of String))
            Me.keyColumns = New List(Of String)(keyColumns)
        End Sub

        Public Overloads Function Equals(x As DataRow, y As DataRow) As Boolean Implements IEqualityComparer(Of DataRow).Equals
            Return keyColumns.All(Function(k) Object.Equals(x(k), y(k)))
        End Function

        Public Overloads Function GetHashCode(obj As DataRow) As Integer Implements IEqualityComparer(Of DataRow).GetHashCode
            Dim h As Integer = 17
            For Each k In keyColumns
                h = (h << 5) Xor obj(k).GetHashCode()
            Next
            Return h
        End Function
    End Class

End Module

<System.Serializable>
Public Class comboCoeff
    ''' <summary>
    ''' combfPerm, combfPerm1 and combfVar are separate Double factors, and each psi group has its
    ''' own 0, 1 and 2 values.
    ''' </summary>
    Public combfPerm As Double
    Public SWoverride As Boolean
    Public combfPerm1 As Double
    Public combfVar As Double
    Public psi0var As Double
    Public psi1var As Double
    Public psi2var As Double
    Public psi0wind As Double
    Public psi1wind As Double
    Public psi2wind As Double
    Public psi0snow As Double
    Public psi1snow As Double
    Public psi2snow As Double
    Public psi0therm As Double
    Public psi1therm As Double
    Public psi2therm As Double
    ''' <summary>
    ''' custom seismic loadcase
    ''' </summary>
    Public Xdir As String
    Public Ydir As String
    Public Zdir As String
    Public ecc5 As Boolean
    ''' <summary>
    ''' tipo di combinazione
    ''' allgror 0
    ''' quad __ 1
    ''' sum____ 2
    ''' 0.4SPO+0.4SDO+0.3SVO
    ''' </summary>
    Public seisCombType As Integer
End Class
