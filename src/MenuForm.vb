Public Class MenuForm
    Inherits System.Windows.Forms.Form

    Private Pt As Point
    Private CloseForm As Boolean
    Public Selection As Integer
    Private Sub MenuForm_Load(ByVal sender As Object, ByVal e As System.EventArgs)
        SetStyle(ControlStyles.OptimizedDoubleBuffer, True)
        SetStyle(ControlStyles.AllPaintingInWmPaint, True)
        SetStyle(ControlStyles.ResizeRedraw, True)
        SetStyle(ControlStyles.UserPaint, True)
        SetStyle(ControlStyles.SupportsTransparentBackColor, True)
        UpdateStyles()

        Application.DoEvents()
        Focus()
        Application.DoEvents()
        TopMost = True
        Application.DoEvents()
        Focus()
        Application.DoEvents()
        TopMost = False
        Application.DoEvents()

    End Sub

    Private Sub MenuForm_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs)
        If e.Button = Windows.Forms.MouseButtons.Left Then CloseForm = False
    End Sub
    Private Sub btn_esci_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub


    Private Sub setTextColorLeave(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.CloseLabel.ForeColor = GoodColor()
    End Sub

    Private Sub setTextColorOnMouseMove(ByVal sender As Object, ByVal e As System.EventArgs)

        Me.CloseLabel.ForeColor = BadColor()
    End Sub

    Private Sub CloseLabel_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub

    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)

    End Sub


    Private Sub CommandTwo_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        Selection = 3
        Me.Close()

    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)

    End Sub
    Private Sub CommandThree_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Selection = 2
        Me.Close()
    End Sub

    Private Sub LinkLabel3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)

    End Sub
    Private Sub CommandOne_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Selection = 1
        Me.Close()
    End Sub

    Private Sub LinkLabel4_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)

    End Sub

    Private Sub cmd1_MouseOver(ByVal sender As Object, ByVal e As System.EventArgs)
        CommandOne.SetImage(My.Resources.cmd_1_o)
    End Sub

    Private Sub cmd1_MouseOut(ByVal sender As Object, ByVal e As System.EventArgs)
        CommandOne.SetImage(My.Resources.cmd_1)
    End Sub


    Private Sub cmd2_MouseOver(ByVal sender As Object, ByVal e As System.EventArgs)
        CommandTwo.SetImage(My.Resources.cmd_3_o)
    End Sub

    Private Sub cmd2_MouseOut(ByVal sender As Object, ByVal e As System.EventArgs)
        CommandTwo.SetImage(My.Resources.cmd_3)
    End Sub

    Private Sub cmd3_MouseOver(ByVal sender As Object, ByVal e As System.EventArgs)
        CommandThree.SetImage(My.Resources.cmd_2_o)
    End Sub


    Private Sub cmd3_MouseOut(ByVal sender As Object, ByVal e As System.EventArgs)
        CommandThree.SetImage(My.Resources.cmd_2)
    End Sub
End Class
