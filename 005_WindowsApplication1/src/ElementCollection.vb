''' <summary>
''' Typed list of Element objects built on CollectionBase, storing items in InnerList in insertion
''' order. It can start empty, with one element, or with an array's items copied by index.
''' </summary>
Public Class ElementCollection
    Inherits CollectionBase

    Public Sub New()

    End Sub

    Public Sub New(ByVal elementA As Element)
        Me.InnerList.Add(elementA)
    End Sub

    ''' <summary>
    ''' A Nothing array throws on Length, while Nothing entries are added as they are.
    ''' </summary>
    Public Sub New(ByVal elementA As Element())
        Dim i As Integer
        For i = 0 To elementA.Length - 1
            Me.InnerList.Add(elementA(i))
        Next i
    End Sub

    Public Sub AddElement(ByVal elementA As Element)
        Me.InnerList.Add(elementA)
    End Sub


    ''' <summary>
    ''' Removes the first item equal to obj; nothing happens if obj is absent.
    ''' </summary>
    Public Sub RemoveElement(ByVal obj As Element)
        Me.InnerList.Remove(obj)
    End Sub

    Public Sub ClearElements()
        Me.InnerList.Clear()
    End Sub

    Public Sub RemoveElementAt(ByVal index As Integer)
        Me.InnerList.RemoveAt(index)
    End Sub

    ''' <summary>
    ''' Default property, so coll(i) works; an out-of-range index throws
    ''' ArgumentOutOfRangeException.
    ''' </summary>
    Default Public Property Element(ByVal index As Integer) As Element
        Get
            Return Me.InnerList(index)
        End Get
        Set(ByVal Value As Element)
            Me.InnerList(index) = Value
        End Set
    End Property
End Class
