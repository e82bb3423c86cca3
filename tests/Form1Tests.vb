' Tests of Form1's jobs, run under Mono on an Xvfb display.
Public Class Form1Tests

    ' Types a character into a box as the window system does, by a WM_CHAR message.
    Private Shared Sub Type(ByVal box As TextBox, ByVal c As Char)
        ' Reading box.Handle creates the window handle if it does not exist yet, and the character
        ' code goes in wParam.
        Dim args As Object() = {Message.Create(box.Handle, &H102, New IntPtr(AscW(c)), IntPtr.Zero)}
        ' WndProc is protected, so reflection invokes it, letting the box's own key handling run
        ' as it would for real typing.
        GetType(TextBox).GetMethod("WndProc", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(box, args)
    End Sub

    <Test>
    Public Sub AStartsWithForm1AsMainFormAndEndsWhenItCloses()
        Dim shown As Form = Nothing
        Dim onIdle As EventHandler = Sub()
                                         ' Idle first fires once Run's message loop is going, so
                                         ' the first visible open form is the one Run started
                                         ' with; closing it ends Run.
                                         shown = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(o) o.Visible)
                                         If shown IsNot Nothing Then shown.Close()
                                     End Sub
        AddHandler Application.Idle, onIdle
        Try
            ' Run blocks until that form closes.
            Call New WindowsApplication1.My.MyApplication().Run(New String() {})
        Finally
            ' Removing the handler keeps it from firing in later tests.
            RemoveHandler Application.Idle, onIdle
        End Try
        Assert.IsInstanceOf(Of Form1)(shown)
    End Sub

    <Test>
    Public Sub Text1TakesDigitsPointAndBackspaceAndRejectsALetterWithAnErrorBox()
        Dim f As New Form1()
        f.Show()
        Dim boxes As New List(Of String)
        ' A box opened while typing blocks the loop below; this timer keeps ticking there, records
        ' each other form's msgbox_text and closes it.
        Dim closer As New Timer With {.Interval = 300}
        AddHandler closer.Tick, Sub()
                                    For Each o As Form In Application.OpenForms.Cast(Of Form).ToList()
                                        If o IsNot f Then
                                            boxes.Add(CStr(o.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(o)))
                                            o.Close()
                                        End If
                                    Next
                                End Sub
        closer.Start()
        ' Chr(8) is backspace: "5.5" loses its last 5, the next 5 restores "5.5", and "A" should
        ' be rejected.
        For Each c As Char In "5.5" & Chr(8) & "5A"
            Type(f.Text1, c)
        Next
        closer.Stop()
        f.Close()
        Assert.AreEqual("5.5", f.Text1.Text)
        Assert.AreEqual(New String() {"error"}, boxes)
    End Sub

    <TestCase("Add", "9.5"), TestCase("Subtract", "4.5")>
    Public Sub AButtonPutsItsResultFor7And2Point5IntoText3(ByVal button As String, ByVal expected As String)
        Dim f As New Form1()
        f.Show()
        f.Text1.Text = "7"
        f.Text2.Text = "2.5"
        ' The Controls indexer finds the button by its Name.
        CType(f.Controls(button), Button).PerformClick()
        f.Close()
        Assert.AreEqual(expected, f.Text3.Text)
    End Sub

End Class
