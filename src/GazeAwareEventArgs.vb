Public NotInheritable Class GazeAwareEventArgs
    Inherits EventArgs
    Public Sub New(ByVal hasGaze__1 As Boolean)
        Me.HasGaze = hasGaze__1
    End Sub

    ''' <summary>
    ''' The setter is private, so HasGaze is fixed at construction and handlers cannot change it.
    ''' </summary>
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
