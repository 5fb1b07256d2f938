''' <summary>
''' Carries one bird name as event data, set at construction and changeable afterwards through the
''' BirdName property.
''' </summary>
Public Class BirdNameUpdateEventArgs
    Inherits EventArgs
    Private mBirdName As String
    Public Sub New(ByVal sBirdName As String)
        mBirdName = sBirdName
    End Sub
    Public Property BirdName() As String
        Get
            Return mBirdName
        End Get
        Set(ByVal value As String)
            mBirdName = value
        End Set
    End Property
End Class
