Imports System.Reflection

Public Class DialogTests

    <Fact>
    Public Sub MenuFormCommandsHoverAndCloseLabel()
        Dim selections As New Dictionary(Of String, Integer) From {{"CommandOne", 1}, {"CommandTwo", 3}, {"CommandThree", 2}}
        For Each command As KeyValuePair(Of String, Integer) In selections
            Using menu As New MenuForm
                menu.Show()
                Raise(menu.Controls(command.Key), "Click")
                Assert.Equal(command.Value, menu.Selection)
                Assert.False(menu.Visible)
            End Using
        Next
        Using menu As New MenuForm
            menu.Show()
            AssertHoverAndClose(menu, menu.CloseLabel, menu.CommandOne)
        End Using
    End Sub

    <Fact>
    Public Sub ModeSelectFormCommandsHoverAndCloseLabel()
        Using mode As New ModeSelectForm
            mode.Show()
            Raise(mode.CommandOne, "Click")
            Assert.Equal(1, mode.Selection)
            Assert.False(mode.Visible)
        End Using
        Using mode As New ModeSelectForm
            mode.Show()
            Raise(mode.CommandTwo, "Click")
            Assert.False(mode.Visible)
        End Using
        Using mode As New ModeSelectForm
            mode.Show()
            mode.Selection = 1
            AssertHoverAndClose(mode, mode.CloseLabel, mode.CommandOne)
            Assert.Equal(0, mode.Selection)
        End Using
    End Sub

    Private Shared Sub AssertHoverAndClose(ByVal dialog As Form, ByVal closeLabel As Label, ByVal command As CommandButton)
        Raise(command, "MouseEnter")
        Assert.Equal(Global.___codefort.My.Resources.cmd_1_o.GetPixel(0, 0), DirectCast(command.Image, Bitmap).GetPixel(0, 0))
        Raise(command, "MouseLeave")
        Assert.Equal(Global.___codefort.My.Resources.cmd_1.GetPixel(0, 0), DirectCast(command.Image, Bitmap).GetPixel(0, 0))
        Raise(closeLabel, "MouseMove", New MouseEventArgs(MouseButtons.None, 0, 1, 1, 0))
        Assert.Equal(BadColor(), closeLabel.ForeColor)
        Raise(closeLabel, "MouseLeave")
        Assert.Equal(GoodColor(), closeLabel.ForeColor)
        Raise(closeLabel, "Click")
        Assert.False(dialog.Visible)
    End Sub

    Private Shared Sub Raise(ByVal control As Control, ByVal name As String, Optional ByVal args As EventArgs = Nothing)
        GetType(Control).GetMethod("On" & name, BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(control, {If(args, EventArgs.Empty)})
    End Sub

End Class
