<Serializable()> Public Class AudioCD
  Implements IComparable(Of AudioCD)

#Region "Sort Classes"
  ' use a nested class (one class defined inside of another)
  ' to the job of comparing to objects of the outer class type (AudioCD)

  ' member variables that contain all the info abajout the Audio CD
  Private m_artistName As String 'artist name
  Private m_albumName As String 'album name
  Private m_numberOfSongs As Integer  ' number of songs
  Private m_lengthOfAlbum As Single '  length of the album in minutes
  Private m_bandMembers As ArrayList ' collection of CdMembers Objects
  Private m_genre As AudioCD.enumGenre ' genres
  Private m_songs As ArrayList '  collection of the songs list as Song Objects
  Private m_albumYear As Integer  ' album's year of creation
  Private m_comment As String  'comment about the album

#End Region


#Region "Properties"
  'public accesor properties to access/modify the member variables
  Public Property ArtistName() As String
    Get
      Return m_artistName
    End Get
    Set(ByVal value As String)
      m_artistName = value
    End Set
  End Property

  Public Property AlbumName() As String
    Get
      Return m_albumName
    End Get
    Set(ByVal value As String)
      m_albumName = value
    End Set
  End Property

  Public ReadOnly Property NumberOfSongs() As Integer
    Get
      ' The count is read from the song list on every call, so any numberOfSongs given to the
      ' constructor is replaced on first read, and the song list must not be Nothing.
      m_numberOfSongs = m_songs.Count  ' count songs in list
      Return m_numberOfSongs
    End Get
  End Property

  Public Property LengthOfAlbum() As Single
    Get
      Return m_lengthOfAlbum
    End Get
    Set(ByVal value As Single)
      m_lengthOfAlbum = value
    End Set
  End Property

  Public Property BandMembers() As ArrayList
    Get
      Return m_bandMembers
    End Get
    Set(ByVal value As ArrayList)
      m_bandMembers = value
    End Set
  End Property

  Public Property Genre() As AudioCD.enumGenre
    Get
      Return m_genre
    End Get
    Set(ByVal value As AudioCD.enumGenre)
      m_genre = value
    End Set
  End Property

  Public Property Songs() As ArrayList
    Get
      Return m_songs
    End Get
    Set(ByVal value As ArrayList)
      m_songs = value
    End Set
  End Property

  Public Property AlbumYear() As Integer
    Get
      Return m_albumYear
    End Get
    Set(ByVal value As Integer)
      m_albumYear = value
    End Set
  End Property

  Public Property Comment() As String
    Get
      Return m_comment
    End Get
    Set(ByVal value As String)
      m_comment = value
    End Set
  End Property
#End Region

#Region "Constructors"
  'constructors
  Public Sub New()
    m_artistName = ""
    m_albumName = ""
    m_numberOfSongs = 0
    m_lengthOfAlbum = 0
    m_bandMembers = New ArrayList
    m_genre = enumGenre.African
    m_songs = New ArrayList
    m_albumYear = 0
    m_comment = ""
  End Sub

  Public Sub New(ByVal artistName As String, ByVal albumName As String, _
                 ByVal numberOfSongs As Integer, ByVal lengthOfAlbum As Single, _
                 ByVal bandMembers As ArrayList, ByVal songs As ArrayList, _
                 ByVal albumYear As Integer, ByVal comment As String)
    m_artistName = artistName
    m_albumName = albumName
    ' This value is overwritten the first time NumberOfSongs is read.
    m_numberOfSongs = numberOfSongs
    m_lengthOfAlbum = lengthOfAlbum
    ' The caller's lists are stored, not copied, so later changes to them show up in this album.
    m_bandMembers = bandMembers
    m_songs = songs
    m_albumYear = albumYear
    m_comment = comment
  End Sub

  Public Sub New(ByVal artistName As String, ByVal albumName As String, _
                 ByVal albumYear As Integer)
    m_artistName = artistName
    m_albumName = albumName
    m_albumYear = albumYear
    m_numberOfSongs = 0
    m_lengthOfAlbum = 0
    m_bandMembers = New ArrayList
    ' Genre is not a parameter here, so it always starts as African.
    m_genre = enumGenre.African
    m_songs = New ArrayList
    m_comment = ""
  End Sub
#End Region

#Region "CompareTo"
' Comparing this object to another AudioCD object
' Comparing Alphabetical by Artist Name
Public Function CompareTo(ByVal other As AudioCD) As Integer Implements IComparable(Of AudioCD).CompareTo
  ' Uses the current culture's string order, and a Nothing ArtistName on this object throws.
  Return Me.ArtistName.CompareTo(other.ArtistName)
End Function

#End Region

#Region "Inner Classes"
  '********************************************
  ' inner class for sorting collection
  ' client can specify sort order
  '********************************************

  Public Class AudioCDSorter
    Implements IComparer

#Region "Member Variables"
    ' criteria used to compare for sort
    Public Enum CompareBy
      AlbumName  ' this is default
      AlbumYear
      Comment
      Genre
      LengthOfAlbum
      NumberOfSongs
    End Enum
    ' CompareBy member variable,
    ' visible only inside of this class
    ' this is only for thisre is OBJECT SCOPE -
    '   visible only to instances of this class
    Private propertyToCompare As CompareBy
#End Region

#Region "Constructors"
    ' overload the constructor to let client
    ' pass in a specific comparison criteria
    Public Sub New(ByVal _propertyToCompare As CompareBy)
      propertyToCompare = _propertyToCompare
    End Sub

    ' default constructor to set the album name
    ' as the default comparison criteria
    Public Sub New()
      propertyToCompare = CompareBy.AlbumName
    End Sub
#End Region

#Region "Compare Function"

    ' implement interface to do the comparison
    Public Function Compare(ByVal x As Object, ByVal y As Object) _
      As Integer Implements IComparer.Compare

      ' return value
      Dim result As Integer

      ' cast the objects to their true type
      Dim xCd As AudioCD = CType(x, AudioCD)
      ' Anything that is not an AudioCD throws InvalidCastException here, and Nothing throws once
      ' a property is read.
      Dim yCd As AudioCD = CType(y, AudioCD)

      ' make the comparison they specified
      Select Case propertyToCompare
        Case CompareBy.AlbumName
          ' Two empty names compare as equal, and an empty name sorts before any non-empty one.
          result = xCd.AlbumName.CompareTo(yCd.AlbumName)
          Exit Select

        Case CompareBy.AlbumYear
          ' The default constructor leaves the year at 0, so albums with no year sort before all
          ' others.
          If (xCd.AlbumYear > yCd.AlbumYear) Then
            result = 1
          ElseIf (xCd.AlbumYear < yCd.AlbumYear) Then
            result = -1
          Else
            result = 0
          End If
          Exit Select

        Case CompareBy.Comment
          result = xCd.Comment.CompareTo(yCd.Comment)
          Exit Select

        Case CompareBy.Genre
          ' since enums are required to compare to one another, this will work
          result = xCd.Genre.CompareTo(yCd.Genre)
          Exit Select

        Case CompareBy.LengthOfAlbum
          ' A NaN length fails both tests, so it compares equal to every other length.
          If (xCd.LengthOfAlbum > yCd.LengthOfAlbum) Then
            result = 1
          ElseIf (xCd.LengthOfAlbum < yCd.LengthOfAlbum) Then
            result = -1
          Else
            result = 0
          End If
          Exit Select

        Case CompareBy.NumberOfSongs
          If (xCd.NumberOfSongs > yCd.NumberOfSongs) Then
            result = 1
          ElseIf (xCd.NumberOfSongs < yCd.NumberOfSongs) Then
            result = -1
          Else
            result = 0
          End If
          Exit Select
      End Select

      ' An out-of-range CompareBy value matches no case, so result stays 0 and every pair compares
      ' as equal.
      Return result
    End Function
#End Region
  End Class

#End Region

#Region "Enumerations"
  '*********************************
  ' Enumerations - global within class - better use of memory
  Enum enumGenre
    ''' <summary>
    ''' Members sort in declaration order under CompareBy.Genre, so inserting or reordering them
    ''' changes that sort, and African, the first member, is what both shorter constructors set.
    ''' </summary>
    African
    Blues
    Caribbean
    Childrens
    Classical
    Country
    Electronic
    Folk
    Funk
    Gothic
    Jazz
    Latin
    MarchingBand
    Metal
    MiddleEastern
    Musicals
    NewAge
    Opera
    Other
    RandBSoul
    RapHipHop
    Reggae
    Religious
    RockAndPop
    World
  End Enum
#End Region

End Class
