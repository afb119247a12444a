' Stand-in for System.Data.OleDb's parameters (Access engine): the values a command binds by
' position. A parameter given an OleDbType passes its value on converted to that type.

Namespace Global.System.Data.OleDb

    ''' <summary>The OLE DB types the program names (values as OLE DB numbers them).</summary>
    Public Enum OleDbType
        ''' <summary>
        ''' Only six of the real enum's members exist here.
        ''' </summary>
        [Integer] = 3
        [Double] = 5
        Currency = 6
        [Date] = 7
        [Boolean] = 11
        VarChar = 200
    End Enum

    Public NotInheritable Class OleDbParameter
        Inherits SqliteBackedParameter

        Private _type As OleDbType
        Private _typed As Boolean

        Public Sub New()
        End Sub

        Public Sub New(name As String, value As Object)
            ParameterName = name
            Me.Value = value
        End Sub

        Public Sub New(name As String, dataType As OleDbType)
            ParameterName = name
            OleDbType = dataType
        End Sub

        Public Sub New(name As String, dataType As OleDbType, size As Integer)
            Me.New(name, dataType)
            Me.Size = size
        End Sub

        Public Sub New(name As String, dataType As OleDbType, size As Integer, sourceColumn As String)
            Me.New(name, dataType, size)
            Me.SourceColumn = sourceColumn
        End Sub

        Public Property OleDbType As OleDbType
            Get
                Return _type
            End Get
            Set(value As OleDbType)
                ' Setting OleDbType leaves DbType unchanged and setting DbType does not set
                ' OleDbType, whereas the real OleDbParameter keeps the two in step.
                _type = value
                _typed = True
            End Set
        End Property

        Public Overrides Sub ResetDbType()
            MyBase.ResetDbType()
            _typed = False
        End Sub

        ''' <summary>Null for Nothing; converted to the OleDbType when one was given.</summary>
        Friend Overrides Function BoundValue() As Object
            Dim value As Object = MyBase.BoundValue()
            If Not _typed OrElse TypeOf value Is DBNull Then Return value
            Select Case _type
                Case OleDbType.Integer : Return CInt(value)
                Case OleDbType.Double : Return CDbl(value)
                Case OleDbType.Currency : Return CDec(value)
                Case OleDbType.Date : Return CDate(value)
                Case OleDbType.Boolean : Return CBool(value)
                Case Else : Return CStr(value)
            End Select
        End Function
    End Class

    Public NotInheritable Class OleDbParameterCollection
        Inherits SqliteBackedParameterCollection(Of OleDbParameter)

        Public Overloads Function Add(name As String, dataType As OleDbType) As OleDbParameter
            Return Add(New OleDbParameter(name, dataType))
        End Function

        Public Overloads Function Add(name As String, dataType As OleDbType, size As Integer) As OleDbParameter
            Return Add(New OleDbParameter(name, dataType, size))
        End Function

        Public Overloads Function Add(name As String, dataType As OleDbType, size As Integer, sourceColumn As String) As OleDbParameter
            Return Add(New OleDbParameter(name, dataType, size, sourceColumn))
        End Function

        Public Function AddWithValue(name As String, value As Object) As OleDbParameter
            Return Add(New OleDbParameter(name, value))
        End Function
    End Class

End Namespace
