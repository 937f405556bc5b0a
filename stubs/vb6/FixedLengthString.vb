' Stand-in for the VB6 compatibility library's FixedLengthString, which is not to be had on Mono:
' only the members that Form1 calls. Value always holds exactly Length characters.
Namespace Global.Microsoft.VisualBasic.Compatibility.VB6
    Public Class FixedLengthString
        Private ReadOnly Length As Integer
        Private Text As String

        Public Sub New(ByVal MaxChars As Integer)
            Length = MaxChars
            Value = ""
        End Sub

        Public Property Value As String
            Get
                Return Text
            End Get
            Set(ByVal NewValue As String)
                Text = Left(NewValue & Space(Length), Length)
            End Set
        End Property
    End Class
End Namespace
