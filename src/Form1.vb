Public Class Form1

    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load


    End Sub

    Private Sub Text1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Text1.KeyPress
        Dim KeyAscii As Integer = Asc(e.KeyChar)

        If KeyAscii <> System.Windows.Forms.Keys.Back Then
            ' InStr returns 0 when the character is not in the list, so code 65 ("A") shows the
            ' message, while 53 ("5") does not.
            If InStr("0123456789.", Chr(KeyAscii)) = 0 Then
                MsgBox("error")
                KeyAscii = 0
            End If
        End If
        e.Handled = (KeyAscii = 0)
    End Sub

    Private Sub Add_Click_1(ByVal sender As Object, ByVal e As System.EventArgs) Handles Add.Click
        Text3.Text = Val(Text1.Text) + Val(Text2.Text)
    End Sub

    Private Sub Subtract_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Subtract.Click
        Text3.Text = Val(Text1.Text) - Val(Text2.Text)
    End Sub

End Class
