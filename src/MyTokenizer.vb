Imports envdte

Public Class MyTokenizer

    'Takes a string and returns the substrings of the string tokenized by another string.

    Dim str As String
    Dim tk As String

    Public Sub New(ByVal initStr As String, ByVal token As String)
        MyBase.New()
        str = initStr
        tk = token
    End Sub

    ''' <summary>
    ''' For "a;b" split at ";", calls return "a", then "b", then "" on every later call.
    ''' </summary>
    Public Function nextItem() As String
        Dim n As Integer
        ' InStr counts from 1, so 0 means the separator is absent.
        n = InStr(str, tk)
        If n > 0 Then
            nextItem = Left(str, n - 1)
            str = Right(str, str.Length - n - tk.Length + 1)
        Else
            nextItem = str
            str = ""
        End If
    End Function
End Class
