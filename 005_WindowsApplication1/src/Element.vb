''' <summary>
''' Holds the data for one chemical element: its atomic number, symbol, name, atomic weight, a
''' category and a physical form. Values come either from the six-argument constructor or from the
''' empty constructor followed by the property setters. Category and form are set through write-only
''' properties and read back only as text, through the get functions that map each enum member to
''' its own name.
''' </summary>
Public Class Element

    Public Enum TypeZ As Integer
        AlkaliMetal
        AlkaliEarthMetal
        TransitionMetal
        Lanthanide
        Actinide
        NonMetal
        NobleGas
        OtherMetal
    End Enum

    Public Enum FormZ As Integer
        Gas
        Liquid
        Solid
        Synthetic
    End Enum

    ''' <summary>
    ''' Short limits atomic numbers to the range -32768 to 32767.
    ''' </summary>
    Private m_atomicNumber As Short
    Private m_symbol As String
    Private m_name As String
    Private m_atomicWeight As Double
    Private m_type As TypeZ
    Private m_form As FormZ


    ''' <summary>
    ''' Values are stored as given with no checks, so a Nothing symbol or name and any weight are
    ''' kept; the argument formA fills m_form.
    ''' </summary>
    Public Sub New(ByVal atomicNumber As Short, ByVal symbol As String, ByVal name As String, _
                   ByVal atomicWeight As Double, ByVal type As TypeZ, ByVal formA As FormZ)
        Me.m_atomicNumber = atomicNumber
        Me.m_symbol = symbol
        Me.m_name = name
        Me.m_atomicWeight = atomicWeight
        Me.m_type = type
        Me.m_form = formA
    End Sub

    ''' <summary>
    ''' Leaves every field at its default: 0, Nothing for the strings, 0.0, and the first enum
    ''' members AlkaliMetal and Gas, since those have the value 0.
    ''' </summary>
    Public Sub New()

    End Sub

    Public Property AtomicNumber() As Short
        Get
            Return Me.m_atomicNumber
        End Get
        Set(ByVal Value As Short)
            Me.m_atomicNumber = Value
        End Set
    End Property


    Public Property Symbol() As String
        Get
            Return Me.m_symbol
        End Get
        Set(ByVal Value As String)
            Me.m_symbol = Value
        End Set
    End Property

    Public Property Name() As String
        Get
            Return Me.m_name
        End Get
        Set(ByVal Value As String)
            Me.m_name = Value
        End Set
    End Property


    Public Property AtomicWeight() As Double
        Get
            Return Me.m_atomicWeight
        End Get
        Set(ByVal Value As Double)
            Me.m_atomicWeight = Value
        End Set
    End Property

    Public WriteOnly Property setNameType() As TypeZ
        Set(ByVal Value As TypeZ)
            Me.m_type = Value
        End Set
    End Property
    ''' <summary>
    ''' Tests each member in turn with CompareTo. The members are distinct, so at most one test
    ''' matches. A value outside the enum, such as CType(99, TypeZ), matches none and returns "".
    ''' </summary>
    Public Function getNameType() As String
        Dim s As String = ""
        If (Me.m_type.CompareTo(TypeZ.AlkaliMetal) = 0) Then
            s = "AlkaliMetal"
        End If
        If (Me.m_type.CompareTo(TypeZ.AlkaliEarthMetal) = 0) Then
            s = "AlkaliEarthMetal"
        End If
        If (Me.m_type.CompareTo(TypeZ.TransitionMetal) = 0) Then
            s = "TransitionMetal"
        End If
        If (Me.m_type.CompareTo(TypeZ.Lanthanide) = 0) Then
            s = "Lanthanide"
        End If
        If (Me.m_type.CompareTo(TypeZ.Actinide) = 0) Then
            s = "Actinide"
        End If
        If (Me.m_type.CompareTo(TypeZ.NonMetal) = 0) Then
            s = "NonMetal"
        End If
        If (Me.m_type.CompareTo(TypeZ.NobleGas) = 0) Then
            s = "NobleGas"
        End If
        If (Me.m_type.CompareTo(TypeZ.OtherMetal) = 0) Then
            s = "OtherMetal"
        End If
        Return s
    End Function
    Public WriteOnly Property setFormOf() As FormZ
        Set(ByVal Value As FormZ)
            Me.m_form = Value
        End Set
    End Property
    ''' <summary>
    ''' Uses the same pattern for the form. For example, m_form = Synthetic (value 3) gives
    ''' "Synthetic", and undefined values give "".
    ''' </summary>
    Public Function getFormOf() As String
        Dim s As String = ""
        If (Me.m_form.CompareTo(FormZ.Gas) = 0) Then
            s = "Gas"
        End If
        If (Me.m_form.CompareTo(FormZ.Liquid) = 0) Then
            s = "Liquid"
        End If
        If (Me.m_form.CompareTo(FormZ.Solid) = 0) Then
            s = "Solid"
        End If
        If (Me.m_form.CompareTo(FormZ.Synthetic) = 0) Then
            s = "Synthetic"
        End If
        Return s
    End Function

End Class
