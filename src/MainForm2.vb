' A main form that drives a splash screen, opens two modal dialogs from link labels, and steps a
' loading animation one frame per call. The splash runs through the SplashForm default instance:
' Load shows it with progress 5, OnSplashShown sets progress to 100 and starts its animation, and
' OnSplashClosed closes it. InitializeLoadingIcons keeps its animation state in a property of
' LastLabel, so repeated calls advance through the loadingicon resources.
Partial Public NotInheritable Class MainForm2
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' ShowDialog is modal, so this handler and the rest of the form's startup wait here until the
    ''' splash closes; IsAnimating and the progress value must be set first because nothing after
    ''' this line runs while it is open.
    ''' </summary>
    Private Sub MainForm2_Load(ByVal sender As Object, ByVal e As EventArgs)
        My.Forms.SplashForm.IsAnimating = True
        My.Forms.SplashForm.SetSplashProgress(5)
        My.Forms.SplashForm.ShowDialog()
    End Sub

    ''' <summary>
    ''' The progress value goes straight from 5 to 100, and the animation starts only after that
    ''' value is set.
    ''' </summary>
    Public Sub OnSplashShown()
        My.Forms.SplashForm.SetSplashProgress(100)
        My.Forms.SplashForm.StartAnimation()
    End Sub

    ''' <summary>
    ''' This closes the shared default instance, so any later code that reaches the splash through
    ''' My.Forms works with that same instance.
    ''' </summary>
    Public Sub OnSplashClosed()
        My.Forms.SplashForm.Close()
    End Sub

    ''' <summary>
    ''' Using disposes the dialog once ShowDialog returns, and passing Me makes this form its owner
    ''' while it is open.
    ''' </summary>
    Private Sub bufferedLinkLabel1_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs)
        Using dialog As New MenuForm
            dialog.ShowDialog(Me)
        End Using
    End Sub

    ''' <summary>
    ''' Same pattern as the first link: a new dialog each click, owned by this form and disposed
    ''' when it closes.
    ''' </summary>
    Private Sub bufferedLinkLabel2_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs)
        Using dialog As New ModeSelectForm
            dialog.ShowDialog(Me)
        End Using
    End Sub

    ''' <summary>
    ''' Each call moves LastLabel one frame forward: it reads a property that acts as a frame key,
    ''' shows the matching image and stores the next key, so the following call takes the next
    ''' branch.
    ''' </summary>
    Private Sub InitializeLoadingIcons()
        ' Without a label there is no key to read, so the call does only the DoEvents step.
        If LastLabel IsNot Nothing Then
            ' Member names are resolved at run time from StringTable.xy, so a name that
            ' LastLabel's type lacks raises an error only when this line runs. This call is paired
            ' with the one after the If block, which brackets the property changes.
            CallByName(LastLabel, StringTable.xy("lJLOZQ[s^FPJK"), CallType.Method)
            ' CallByName returns Object, so the comparison is late bound. Example: when the key
            ' matches the value built from ChrW(28) and ChrW(14), loadingicon1 is shown and the
            ' key becomes the value built from ChrW(28) and ChrW(13), which the next branch tests
            ' on the following call.
            If CallByName(LastLabel, StringTable.xy("k^X"), CallType.Get) = StringTable.xy(ChrW(28) & ChrW(14)) Then
                CallByName(LastLabel, StringTable.xy("vR^XZ"), CallType.Let, My.Resources.loadingicon1)
                CallByName(LastLabel, StringTable.xy("k^X"), CallType.Let, StringTable.xy(ChrW(28) & ChrW(13)))
            ElseIf CallByName(LastLabel, StringTable.xy("k^X"), CallType.Get) = StringTable.xy(ChrW(28) & ChrW(13)) Then
                CallByName(LastLabel, StringTable.xy("vR^XZ"), CallType.Let, My.Resources.loadingicon2)
                CallByName(LastLabel, StringTable.xy("k^X"), CallType.Let, StringTable.xy(ChrW(28) & ChrW(12)))
            ElseIf CallByName(LastLabel, StringTable.xy("k^X"), CallType.Get) = StringTable.xy(ChrW(28) & ChrW(12)) Then
                CallByName(LastLabel, StringTable.xy("vR^XZ"), CallType.Let, My.Resources.loadingicon3)
                CallByName(LastLabel, StringTable.xy("k^X"), CallType.Let, StringTable.xy(ChrW(28) & ChrW(11)))
            ElseIf CallByName(LastLabel, StringTable.xy("k^X"), CallType.Get) = StringTable.xy(ChrW(28) & ChrW(11)) Then
                CallByName(LastLabel, StringTable.xy("vR^XZ"), CallType.Let, My.Resources.loadingicon4)
                CallByName(LastLabel, StringTable.xy("k^X"), CallType.Let, StringTable.xy(ChrW(28) & ChrW(10)))
            ElseIf CallByName(LastLabel, StringTable.xy("k^X"), CallType.Get) = StringTable.xy(ChrW(28) & ChrW(10)) Then
                CallByName(LastLabel, StringTable.xy("vR^XZ"), CallType.Let, My.Resources.loadingicon5)
                CallByName(LastLabel, StringTable.xy("k^X"), CallType.Let, StringTable.xy(ChrW(28) & ChrW(9)))
            ElseIf CallByName(LastLabel, StringTable.xy("k^X"), CallType.Get) = StringTable.xy(ChrW(28) & ChrW(9)) Then
                CallByName(LastLabel, StringTable.xy("vR^XZ"), CallType.Let, My.Resources.loadingicon6)
                CallByName(LastLabel, StringTable.xy("k^X"), CallType.Let, StringTable.xy(ChrW(28) & ChrW(8)))
            ElseIf CallByName(LastLabel, StringTable.xy("k^X"), CallType.Get) = StringTable.xy(ChrW(28) & ChrW(8)) Then
                CallByName(LastLabel, StringTable.xy("vR^XZ"), CallType.Let, My.Resources.loadingicon7)
                CallByName(LastLabel, StringTable.xy("k^X"), CallType.Let, StringTable.xy(ChrW(28) & ChrW(7)))
            ElseIf CallByName(LastLabel, StringTable.xy("k^X"), CallType.Get) = StringTable.xy(ChrW(28) & ChrW(7)) Then
                CallByName(LastLabel, StringTable.xy("vR^XZ"), CallType.Let, My.Resources.loadingicon8)
                CallByName(LastLabel, StringTable.xy("k^X"), CallType.Let, StringTable.xy(ChrW(28) & ChrW(6)))
            ElseIf CallByName(LastLabel, StringTable.xy("k^X"), CallType.Get) = StringTable.xy(ChrW(28) & ChrW(6)) Then
                CallByName(LastLabel, StringTable.xy("vR^XZ"), CallType.Let, My.Resources.loadingicon9)
                CallByName(LastLabel, StringTable.xy("k^X"), CallType.Let, StringTable.xy(""))
            ElseIf CallByName(LastLabel, StringTable.xy("k^X"), CallType.Get) = StringTable.xy("") Then
                CallByName(LastLabel, StringTable.xy("vR^XZ"), CallType.Let, My.Resources.loadingicon10)
                CallByName(LastLabel, StringTable.xy("k^X"), CallType.Let, StringTable.xy(""))
            ElseIf CallByName(LastLabel, StringTable.xy("k^X"), CallType.Get) = StringTable.xy("") Then
                CallByName(LastLabel, StringTable.xy("vR^XZ"), CallType.Let, My.Resources.loadingicon11)
                CallByName(LastLabel, StringTable.xy("k^X"), CallType.Let, StringTable.xy(ChrW(28) & ChrW(14) & ChrW(13)))
            ElseIf CallByName(LastLabel, StringTable.xy("k^X"), CallType.Get) = StringTable.xy(ChrW(28) & ChrW(14) & ChrW(13)) Then
                CallByName(LastLabel, StringTable.xy("vR^XZ"), CallType.Let, My.Resources.loadingicon12)
                CallByName(LastLabel, StringTable.xy("k^X"), CallType.Let, StringTable.xy(ChrW(28) & ChrW(14) & ChrW(12)))
            ElseIf CallByName(LastLabel, StringTable.xy("k^X"), CallType.Get) = StringTable.xy(ChrW(28) & ChrW(14) & ChrW(12)) Then
                CallByName(LastLabel, StringTable.xy("vR^XZ"), CallType.Let, My.Resources.loadingicon13)
                CallByName(LastLabel, StringTable.xy("k^X"), CallType.Let, StringTable.xy(ChrW(28) & ChrW(14) & ChrW(11)))
            ElseIf CallByName(LastLabel, StringTable.xy("k^X"), CallType.Get) = StringTable.xy(ChrW(28) & ChrW(14) & ChrW(11)) Then
                CallByName(LastLabel, StringTable.xy("vR^XZ"), CallType.Let, My.Resources.loadingicon14)
                CallByName(LastLabel, StringTable.xy("k^X"), CallType.Let, StringTable.xy(ChrW(28) & ChrW(14) & ChrW(10)))
            ElseIf CallByName(LastLabel, StringTable.xy("k^X"), CallType.Get) = StringTable.xy(ChrW(28) & ChrW(14) & ChrW(10)) Then
                CallByName(LastLabel, StringTable.xy("vR^XZ"), CallType.Let, My.Resources.loadingicon15)
                CallByName(LastLabel, StringTable.xy("k^X"), CallType.Let, StringTable.xy(ChrW(28) & ChrW(14) & ChrW(9)))
            ElseIf CallByName(LastLabel, StringTable.xy("k^X"), CallType.Get) = StringTable.xy(ChrW(28) & ChrW(14) & ChrW(9)) Then
                CallByName(LastLabel, StringTable.xy("vR^XZ"), CallType.Let, My.Resources.loadingicon16)
                CallByName(LastLabel, StringTable.xy("k^X"), CallType.Let, StringTable.xy(""))
            ElseIf CallByName(LastLabel, StringTable.xy("k^X"), CallType.Get) = StringTable.xy("") Then
                CallByName(LastLabel, StringTable.xy("vR^XZ"), CallType.Let, My.Resources.loadingicon17)
                CallByName(LastLabel, StringTable.xy("k^X"), CallType.Let, StringTable.xy(ChrW(28) & ChrW(15)))
            ElseIf CallByName(LastLabel, StringTable.xy("k^X"), CallType.Get) = StringTable.xy(ChrW(28) & ChrW(15)) Then
                ' The final branch shows loadingicon0 and writes back the key the first branch
                ' tests, so the sequence wraps around instead of stopping.
                CallByName(LastLabel, StringTable.xy("vR^XZ"), CallType.Let, My.Resources.loadingicon0)
                CallByName(LastLabel, StringTable.xy("k^X"), CallType.Let, StringTable.xy(ChrW(28) & ChrW(14)))
            End If
            ' If the key matched no branch, this call still runs, but the image and key stay as
            ' they were.
            CallByName(LastLabel, StringTable.xy("mZLJRZs^FPJK"), CallType.Method)
        End If
        ' Pending window messages are processed here so the new frame can paint even during busy
        ' code. Other event handlers may run before this method returns.
        Application.DoEvents()
    End Sub

End Class
