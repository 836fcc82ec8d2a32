' Holds descriptive facts about one state, with each fact in a private field behind a property.
' The numeric and date setters check their value and throw ArgumentException when it fails the
' check. Area codes build up through AddAreaCodes and AddAreaCode, which grow an array by one slot
' for each accepted code. The indexed AreaCodes property reads them back by position, in the order
' they were added.
Option Strict On

''' <summary>
''' The Serializable attribute lets the runtime's formatter-based serialization write every private
''' field below, arrays included.
''' </summary>
<System.Serializable()> _
Public Class State

    ' Member data variables
    Private m_name As String 'State
    Private m_abbreviation As String 'State abbreviation
    Private m_population As Long 'State population
    Private m_stateFlower As String
    Private m_stateFlag As String
    Private m_stateSong As String
    Private m_stateBird As String
    Private m_stateNickname As String
    Private m_capital As String
    Private m_dateOfUnion As Date
    ''' <summary>
    ''' Stays Nothing until AddAreaCode accepts its first code, so reading AreaCodes before then
    ''' fails instead of returning a value.
    ''' </summary>
    Private m_areaCodes() As Integer
    Private m_areaSqMiles As Long
    Private m_waterSqMiles As Long
    Private m_landSqMiles As Long
    Private m_numberOfCounties As Integer
    Private m_largestCity As String
    Private m_motto As String
    Private m_nationalForests() As String
    Private m_stateTree As String

    ''' <summary>
    ''' Assigns the fields directly, so the range check in the Population setter does not run here
    ''' and a zero or negative population is stored as given.
    ''' </summary>
    Public Sub New(ByVal name As String, ByVal abbreviation As String, _
    ByVal capital As String, ByVal Population As Long)
        m_name = name
        m_abbreviation = abbreviation
        m_capital = capital
        m_population = Population
    End Sub

    ''' <summary>
    ''' Leaves every field at its default: Nothing for strings and arrays, 0 for numbers, and
    ''' Date.MinValue for the union date.
    ''' </summary>
    Public Sub New()

    End Sub

    Public Property Name() As String
        Get
            Return m_name
        End Get
        Set(ByVal Value As String)
            m_name = Value
        End Set
    End Property

    Public Property Abbreviation() As String
        Get
            Return m_abbreviation
        End Get
        Set(ByVal Value As String)
            m_abbreviation = Value
        End Set
    End Property

    Public Property Population() As Long
        Get
            Return m_population
        End Get
        Set(ByVal Value As Long)
            ' Accepts 1 through Int64.MaxValue - 1. Setting 0, a negative number, or exactly
            ' Int64.MaxValue throws and leaves the old value in place.
            If Value > 0 And Value < Int64.MaxValue Then
                m_population = Value
            Else
                Throw New ArgumentException("Number must be between 0 and " & Int64.MaxValue)
            End If
        End Set
    End Property


    Public Property StateFlower As String
        Get
            Return m_stateFlower
        End Get
        Set(value As String)
            m_stateFlower = value
        End Set
    End Property

    Public Property StateFlag As String
        Get
            Return m_stateFlag
        End Get
        Set(value As String)
            m_stateFlag = value
        End Set
    End Property

    Public Property StateSong As String
        Get
            Return m_stateSong
        End Get
        Set(value As String)
            m_stateSong = value
        End Set
    End Property

    Public Property StateBird As String
        Get
            Return m_stateBird
        End Get
        Set(value As String)
            m_stateBird = value
        End Set
    End Property

    Public Property StateNickname As String
        Get
            Return m_stateNickname
        End Get
        Set(value As String)
            m_stateNickname = value
        End Set
    End Property

    Public Property Capital As String
        Get
            Return m_capital
        End Get
        Set(value As String)
            m_capital = value
        End Set
    End Property

    Public Property EnteredUnion() As Date
        Get
            Return m_dateOfUnion
        End Get
        Set(value As Date)
            ' Every Date is already at least Date.MinValue, so the only value this rejects is
            ' Date.MaxValue itself.
            If value >= Date.MinValue And value < Date.MaxValue Then
                m_dateOfUnion = value
            Else
                Throw New ArgumentException("Date must be between " & Date.MinValue & " " & Date.MaxValue)
            End If
        End Set
    End Property

    'Property for area code with an array index
    Public ReadOnly Property AreaCodes(ByVal index As Integer) As Integer
        Get
            ' The index is zero-based in the order codes were added, so after adding 212 then 646,
            ' index 1 returns 646; an index past the end throws.
            Return m_areaCodes(index)
        End Get
    End Property

    'State area
    Public Property AreaSquareMiles() As Long
        Get
            Return m_areaSqMiles
        End Get
        Set(value As Long)
            ' Uses the same 1 to Int64.MaxValue - 1 rule as Population. The area, water and land
            ' setters are checked independently, so nothing requires land plus water to equal
            ' area.
            If value > 0 And value < Int64.MaxValue Then
                m_areaSqMiles = value
            Else
                Throw New ArgumentException("Number must be between 0 and " & Int64.MaxValue)
            End If
        End Set
    End Property

    'State water size
    Public Property WaterSquareMiles() As Long
        Get
            Return m_waterSqMiles
        End Get
        Set(value As Long)
            If value > 0 And value < Int64.MaxValue Then
                m_waterSqMiles = value
            Else
                Throw New ArgumentException("Number must be between 0 and " & Int64.MaxValue)
            End If
        End Set
    End Property


    'State land size
    Public Property LandSquareMiles() As Long
        Get
            Return m_landSqMiles
        End Get
        Set(value As Long)
            If value > 0 And value < Int64.MaxValue Then
                m_landSqMiles = value
            Else
                Throw New ArgumentException("Number must be between 0 and " & Int64.MaxValue)
            End If
        End Set
    End Property

    'Number of counties in a state
    Public Property NumberOfCounties() As Integer
        Get
            Return m_numberOfCounties
        End Get
        Set(value As Integer)
            ' Accepts 1 through Int32.MaxValue - 1, so a count of 0 throws.
            If value > 0 And value < Int32.MaxValue Then
                m_numberOfCounties = value
            Else
                Throw New ArgumentException("Number must be between 0 and " & Int32.MaxValue)
            End If
        End Set
    End Property

    'Largest City in state
    Public Property LargestCity As String
        Get
            Return m_largestCity
        End Get
        Set(value As String)
            m_largestCity = value
        End Set
    End Property

    'State Motto
    Public Property Motto() As String
        Get
            Return m_motto
        End Get
        Set(value As String)
            m_motto = value
        End Set
    End Property

    'A National Forest located in the state
    'Returns the nth Forest in the state
    Public ReadOnly Property NationalForests(ByVal index As Integer) As String
        Get
            ' Zero-based index into m_nationalForests, read the same way as AreaCodes.
            Return m_nationalForests(index)
        End Get
    End Property

    'Officially designated State Tree
    Public Property StateTree() As String
        Get
            Return m_stateTree
        End Get
        Set(value As String)
            m_stateTree = value
        End Set
    End Property

    Public Sub AddAreaCodes(ByVal areaCodes() As Integer)
        ' Each code goes through AddAreaCode on its own, so out-of-range entries are skipped while
        ' valid ones in the same array are still kept.
        For Each areaCode As Integer In areaCodes
            AddAreaCode(areaCode)
        Next
    End Sub

    ''' <summary>
    ''' A code outside 100–999 is dropped without any error, and a repeated code is appended again.
    ''' Adding 512, then 42, then 512 leaves {512, 512}.
    ''' </summary>
    Public Sub AddAreaCode(ByVal areaCode As Integer)
        'Must be between 100 and 999
        If areaCode > 99 And areaCode < 1000 Then
            ' The first accepted code creates a one-element array with upper bound 0.
            If m_areaCodes Is Nothing Then
                ReDim m_areaCodes(0)
            Else
                ' Using the current Length as the new upper bound adds exactly one slot while
                ' keeping the existing values. A length of 2 becomes bounds 0..2, and each call
                ' copies the whole array.
                ReDim Preserve m_areaCodes(m_areaCodes.Length)
            End If
            ' The new code always lands in the slot just created, the last one.
            m_areaCodes(m_areaCodes.Length - 1) = areaCode
        End If

    End Sub

End Class
