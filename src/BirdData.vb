''' <summary>
''' One bird on the list: its Id and its name.
''' </summary>
Public Class BirdData
    Private mId As Integer
    Private mBirdName As String
    ''' <summary>
    ''' Stores the Id and name as given; Form1 picks the Id, and nothing here checks that it is
    ''' unique or that the name is non-empty.
    ''' </summary>
    Public Sub New(ByVal iId As Integer, ByVal sBirdName As String)
        mId = iId
        mBirdName = sBirdName
    End Sub
    Public Property Id() As Integer
        Get
            Return mId
        End Get
        Set(ByVal value As Integer)
            mId = value
        End Set
    End Property
    Public Property BirdName() As String
        Get
            Return mBirdName
        End Get
        Set(ByVal value As String)
            mBirdName = value
        End Set
    End Property
End Class
