''' <summary>
''' Pairs a name, fixed once the constructor sets it, with a value that callers may replace later;
''' the value is typed Object, so it can hold anything.
''' </summary>
Public Class Param

    Private _paramName As String
    Private _paramValue As Object

    Public ReadOnly Property ParamName As String
        Get
            Return _paramName
        End Get
    End Property

    Public Property ParamValue() As Object
        Get
            Return _paramValue
        End Get
        Set(value As Object)
            _paramValue = value
        End Set
    End Property

    ''' <summary>
    ''' Neither argument is checked, so a Nothing name or value is stored as given.
    ''' </summary>
    Public Sub New(paramName As String, paramValue As Object)
        _paramName = paramName
        _paramValue = paramValue
    End Sub
End Class
