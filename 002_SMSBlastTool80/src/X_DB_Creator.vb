''' <summary>
''' Holds one Boolean flag, False until set, read and written through ProcessStatus without checks.
''' </summary>
Public Class X_DB_Creator
    Private _ProcessStatus As Boolean

    Public Property ProcessStatus() As Boolean
        Get
            Return _ProcessStatus
        End Get
        Set(ByVal value As Boolean)
            _ProcessStatus = value
        End Set
    End Property

End Class
