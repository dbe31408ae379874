' Stand-in for System.Data.OleDb.OleDbParameter, OleDbParameterCollection and OleDbType: the members
' eCar2011 calls. As in OLE DB, the fourth argument of Add is the source column, not the value.

Namespace Global.System.Data.OleDb
    Public Enum OleDbType
        [Decimal] = 14
        [Char] = 129
        WChar = 130
        VarChar = 200
    End Enum

    Public Class OleDbParameter
        Friend ParameterName As String
        Public Property Value As Object
    End Class

    Public Class OleDbParameterCollection
        Private ReadOnly List As New List(Of OleDbParameter)

        Public Function Add(parameterName As String, oleDbType As OleDbType) As OleDbParameter
            Return Add(parameterName, oleDbType, 0, Nothing)
        End Function

        Public Function Add(parameterName As String, oleDbType As OleDbType, size As Integer) As OleDbParameter
            Return Add(parameterName, oleDbType, size, Nothing)
        End Function

        Public Function Add(parameterName As String, oleDbType As OleDbType, size As Integer, sourceColumn As String) As OleDbParameter
            ' The type, size and source column change nothing here: SqlClient takes the type from the value.
            Dim p As New OleDbParameter With {.ParameterName = parameterName}
            List.Add(p)
            Return p
        End Function

        Public Function AddWithValue(parameterName As String, value As Object) As OleDbParameter
            Dim p As New OleDbParameter With {.ParameterName = parameterName, .Value = value}
            List.Add(p)
            Return p
        End Function

        Default Public ReadOnly Property Item(parameterName As String) As OleDbParameter
            Get
                Return List.Find(Function(p) String.Equals(p.ParameterName, parameterName, StringComparison.OrdinalIgnoreCase))
            End Get
        End Property

        Friend ReadOnly Property Count As Integer
            Get
                Return List.Count
            End Get
        End Property

        Friend Function ByIndex(index As Integer) As OleDbParameter
            Return List(index)
        End Function
    End Class
End Namespace
