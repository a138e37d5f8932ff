''' <summary>
''' Event data holding one Boolean, set by the constructor; the private setter leaves it read-only
''' outside this class.
''' </summary>
Public NotInheritable Class GazeAwareEventArgs
    Inherits EventArgs
    Public Sub New(ByVal hasGaze As Boolean)
        Me.HasGaze = hasGaze
    End Sub

    Public Property HasGaze As Boolean
        Get
            Return m_HasGaze
        End Get
        Private Set(ByVal value As Boolean)
            m_HasGaze = value
        End Set
    End Property
    Private m_HasGaze As Boolean
End Class
