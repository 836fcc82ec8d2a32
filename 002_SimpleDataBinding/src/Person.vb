''' <summary>
''' A person shown in the People list; the list shows ToString, the person's name.
''' </summary>
Public Class Person
    Private m_name As String
    Private m_age As Integer

    Public Sub New(ByVal name As String, ByVal age As Integer)
        m_name = name
        m_age = age
    End Sub

    Public Overrides Function ToString() As String
        Return m_name
    End Function
End Class
