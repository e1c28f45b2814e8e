' Stand-in for the fixed-length string of the VB6 compatibility library
' (Microsoft.VisualBasic.Compatibility), which is not to be had here.
Namespace Microsoft.VisualBasic.Compatibility.VB6

    Public Class FixedLengthString
        Private ReadOnly m_MaxChars As Integer
        Private m_Value As String

        Public Sub New(ByVal MaxChars As Integer)
            m_MaxChars = MaxChars
            Value = ""
        End Sub

        ' Always MaxChars long: a shorter value is padded with blanks, a longer one cut.
        Public Property Value As String
            Get
                Return m_Value
            End Get
            Set(ByVal Value As String)
                m_Value = Left(Value & Space(m_MaxChars), m_MaxChars)
            End Set
        End Property
    End Class

End Namespace
