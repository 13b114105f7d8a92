Imports System.Reflection
Imports System.Windows.Forms
Imports Xunit

''' <summary>
''' Checks that arrow keys move TabControlPoECO one page by feeding key-down messages through the
''' same pre-processing a message loop does.
''' </summary>
Public Class KeyTests
    ''' <summary>One key press as the message loop hands it on: pre-processing, then the control.</summary>
    Private Shared Sub Press(ByVal target As Control, ByVal key As Keys)
        target.Focus()
        ' &H100 is WM_KEYDOWN, and the key code goes in wParam.
        Dim m As Message = Message.Create(target.Handle, &H100, New IntPtr(key), IntPtr.Zero)
        ' WndProc is protected, so it is reached by reflection, and only when pre-processing did
        ' not take the key.
        If target.PreProcessControlMessage(m) <> PreProcessControlState.MessageProcessed Then
            GetType(Control).GetMethod("WndProc", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(target, New Object() {m})
        End If
    End Sub

    <Fact>
    Public Sub ArrowKeysMoveOnePage()
        Using app As New PoECOApp()
            Dim pages As TabControl = app.Form.TabControlPoECO
            Dim pressed = Function(target As Control, key As Keys) app.Get(Function()
                    Press(target, key)
                    Return pages.SelectedIndex
                End Function)
            app.Run(Sub() pages.SelectedIndex = 2)
            Assert.Equal(3, pressed(pages, Keys.Right))
            Assert.Equal(2, pressed(pages, Keys.Left))
            ' Down on a text box also moves on, from page 2 to page 3.
            Assert.Equal(3, pressed(app.Form.TextBoxTa1, Keys.Down))
        End Using
    End Sub
End Class
