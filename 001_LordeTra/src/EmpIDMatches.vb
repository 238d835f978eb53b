''' <summary>
''' Pairs an OldID with a NewID, both Long; the backing fields are Friend, so code in the same
''' assembly can bypass the properties.
''' </summary>
Public Class EmpIDMatches
    Friend m_OldID As Long
    Public Property OldID() As Long
        Get
            Return m_OldID
        End Get
        Set(ByVal value As Long)
            m_OldID = value
        End Set
    End Property
    Friend m_NewID As Long
    Public Property NewID() As Long
        Get
            Return m_NewID
        End Get
        Set(ByVal value As Long)
            m_NewID = value
        End Set
    End Property


End Class
