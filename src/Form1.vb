' Form1's code-behind has an empty Load handler and a routine that checks a character code against
' a list of allowed characters.
Public Class Form1

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load


    End Sub

    Private Sub Text1_KeyPress(ByVal KeyAscii As Integer)


        If KeyAscii <> 8 Then
            ' InStr returns 0 when the character is not in the list, so code 65 ("A") shows the
            ' message, while 53 ("5") does not.
            If InStr("0123456789.", Chr(KeyAscii)) = 0 Then
                MsgBox("error")
                KeyAscii = 0
            End If
        Else
        End If
    End Sub

End Class
