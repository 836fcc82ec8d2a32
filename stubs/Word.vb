' Stand-in for Microsoft Word's automation library (Microsoft.Office.Interop.Word), which needs
' Word itself. It keeps a document's paragraphs in memory and, where Word would show them in its
' window, writes each paragraph's text to standard output when the text is set. Only the members
' the CD collection calls are here.
Namespace Microsoft.Office.Interop.Word

    Public Class Application
        Public Property Visible As Boolean

        Public ReadOnly Property Documents As New Documents
    End Class

    Public Class Documents
        Public Function Add() As Document
            Return New Document
        End Function
    End Class

    Public Class Document
        Friend ReadOnly Property AllParagraphs As New List(Of Paragraph)

        ' The whole document.
        Public ReadOnly Property Content As Range
            Get
                Return New Range(Me, Nothing)
            End Get
        End Property
    End Class

    Public Class Paragraphs
        Private m_document As Document

        Friend Sub New(ByVal document As Document)
            m_document = document
        End Sub

        ' A new paragraph at the end of the document; an empty last paragraph, as
        ' InsertParagraphAfter leaves, is the one returned to fill.
        Public Function Add() As Paragraph
            Dim all = m_document.AllParagraphs
            If all.Count = 0 OrElse all(all.Count - 1).Range.Text <> "" Then
                all.Add(New Paragraph(m_document))
            End If
            Return all(all.Count - 1)
        End Function
    End Class

    Public Class Paragraph
        Private m_range As Range

        Friend Sub New(ByVal document As Document)
            m_range = New Range(document, Me)
        End Sub

        Public ReadOnly Property Range As Range
            Get
                Return m_range
            End Get
        End Property
    End Class

    ' A paragraph's text, or with no paragraph the whole document.
    Public Class Range
        Private m_document As Document
        Private m_paragraph As Paragraph
        Private m_text As String = ""

        Friend Sub New(ByVal document As Document, ByVal paragraph As Paragraph)
            m_document = document
            m_paragraph = paragraph
        End Sub

        Public ReadOnly Property Font As New Font

        Public ReadOnly Property Paragraphs As Paragraphs
            Get
                Return New Paragraphs(m_document)
            End Get
        End Property

        Public Property Text As String
            Get
                Return m_text
            End Get
            Set(ByVal value As String)
                m_text = value
                Console.WriteLine(value)
            End Set
        End Property

        Public Sub InsertParagraphAfter()
            Dim all = m_document.AllParagraphs
            all.Insert(all.IndexOf(m_paragraph) + 1, New Paragraph(m_document))
        End Sub
    End Class

    Public Class Font
        Public Property Bold As Integer
    End Class

End Namespace
