Imports System.Security.Permissions
Imports System.Drawing.Drawing2D

Partial Public NotInheritable Class SplashForm
    Inherits Form

    Public IsAnimating As Boolean

    Public IsUpdateAvailable As Boolean

#Region " Static Variables "

    Dim Blender As New AlphaBlender

#End Region

#Region " Bitmaps "

    Dim ProgressBitmap As Bitmap
    Dim GlowBitmap As Bitmap

#End Region

#Region " Variables & Constants "

    Dim FadeDirection As Integer = 1
    Dim FrameIndex As Integer
    Dim LoopCount As Integer
    Dim FadeLevel As Integer

#End Region

    Protected Overrides ReadOnly Property CreateParams() As System.Windows.Forms.CreateParams
        Get
            Dim permission As New SecurityPermission(PermissionState.Unrestricted)
            permission.Demand()
            Dim cp As System.Windows.Forms.CreateParams = MyBase.CreateParams
            cp.ExStyle = &H80000
            Return cp
        End Get
    End Property

#Region " Functions "

    Private Sub RenderFrame()
        Try
            Using frame As New Bitmap(ProgressBitmap.Width, ProgressBitmap.Height), g As Graphics = Graphics.FromImage(frame)
                g.SmoothingMode = SmoothingMode.HighQuality
                g.CompositingQuality = CompositingQuality.HighQuality
                g.DrawImage(ProgressBitmap, 0, 0)
                g.DrawImage(GlowBitmap, 0, 0)
                If IsUpdateAvailable Then g.DrawImage(My.Resources.update, 24, 168)
                Blender.SetBitmap(frame, CByte(FadeLevel), Me)
            End Using
            GC.Collect()
        Catch ex As Exception
        End Try
    End Sub

#End Region

#Region " Form Events "

    Private Sub SplashForm_Load(ByVal sender As Object, ByVal e As EventArgs)
        Try
            Me.Region = New Region()
            Me.SetStyle(ControlStyles.UserPaint Or ControlStyles.ResizeRedraw Or ControlStyles.SupportsTransparentBackColor Or ControlStyles.AllPaintingInWmPaint Or ControlStyles.DoubleBuffer, True)
            Me.UpdateStyles()
            RenderFrame()

            If Preferences.SplashEnabled Then
                Timer1.Start()
                Timer2.Start()
                Return
            End If

            IsAnimating = False
            FadeLevel = 255
            RenderFrame()
            My.Forms.MainForm2.OnSplashShown()

        Catch ex As Exception
        End Try
    End Sub

#End Region

#Region " Timers "

    Public Sub SetSplashProgress(ByVal progress As Integer)
        Try
            Select Case progress

                Case Is > 90
                    ProgressBitmap = My.Resources.splash_b100
                Case Is > 80
                    ProgressBitmap = My.Resources.splash_b90
                Case Is > 70
                    ProgressBitmap = My.Resources.splash_b80
                Case Is > 60
                    ProgressBitmap = My.Resources.splash_b70
                Case Is > 50
                    ProgressBitmap = My.Resources.splash_b60
                Case Is > 40
                    ProgressBitmap = My.Resources.splash_b50
                Case Is > 30
                    ProgressBitmap = My.Resources.splash_b40
                Case Is > 20
                    ProgressBitmap = My.Resources.splash_b30
                Case Is > 10
                    ProgressBitmap = My.Resources.splash_b20
                Case Is > 5
                    ProgressBitmap = My.Resources.splash_b10
                Case Is > 0
                    ProgressBitmap = My.Resources.splash_b5
            End Select

            If IsAnimating Then Return

            RenderFrame()

        Catch ex As Exception
        End Try
    End Sub

    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As EventArgs)
        Try
            If Not IsAnimating Then Return

            If FrameIndex = 0 Then
                GlowBitmap = My.Resources.splash_g1
            ElseIf FrameIndex = 1 Then
                GlowBitmap = My.Resources.splash_g2
            ElseIf FrameIndex = 2 Then
                GlowBitmap = My.Resources.splash_g3
            ElseIf FrameIndex = 3 Then
                GlowBitmap = My.Resources.splash_g4
            ElseIf FrameIndex = 4 Then
                GlowBitmap = My.Resources.splash_g5
            ElseIf FrameIndex = 5 Then
                GlowBitmap = My.Resources.splash_g6
            ElseIf FrameIndex = 6 Then
                GlowBitmap = My.Resources.splash_g7
            ElseIf FrameIndex = 7 Then
                GlowBitmap = My.Resources.splash_g8
            ElseIf FrameIndex = 8 Then
                GlowBitmap = My.Resources.splash_g9
            ElseIf FrameIndex = 9 Then
                GlowBitmap = My.Resources.splash_g10
                Timer1.Interval = 15
            ElseIf FrameIndex = 10 Then
                GlowBitmap = My.Resources.splash_g11
            ElseIf FrameIndex = 11 Then
                GlowBitmap = My.Resources.splash_g10
            ElseIf FrameIndex = 12 Then
                GlowBitmap = My.Resources.splash_g9
            ElseIf FrameIndex = 13 Then
                GlowBitmap = My.Resources.splash_g10
            ElseIf FrameIndex = 14 Then
                GlowBitmap = My.Resources.splash_g11
            ElseIf FrameIndex = 15 Then
                GlowBitmap = My.Resources.splash_g10
                Timer1.Interval = 20
            ElseIf FrameIndex = 16 Then

                If LoopCount = 3 Then
                    Timer1.Interval = 50
                    LoopCount += 1
                Else
                    LoopCount += 1
                End If

                GlowBitmap = My.Resources.splash_g11

            ElseIf FrameIndex = 17 Then
                GlowBitmap = My.Resources.splash_g10
            ElseIf FrameIndex = 18 Then
                GlowBitmap = My.Resources.splash_g9
            ElseIf FrameIndex = 19 Then
                GlowBitmap = My.Resources.splash_g8
            ElseIf FrameIndex = 20 Then
                GlowBitmap = My.Resources.splash_g7
            ElseIf FrameIndex = 21 Then
                GlowBitmap = My.Resources.splash_g6
            ElseIf FrameIndex = 22 Then
                GlowBitmap = My.Resources.splash_g5
            ElseIf FrameIndex = 23 Then
                GlowBitmap = My.Resources.splash_g4
            ElseIf FrameIndex = 24 Then
                GlowBitmap = My.Resources.splash_g3
            ElseIf FrameIndex = 25 Then
                GlowBitmap = My.Resources.splash_g2
            ElseIf FrameIndex = 26 Then
                GlowBitmap = My.Resources.splash_g1
            ElseIf FrameIndex = 27 Then

                GlowBitmap = My.Resources.splash_g0

                If LoopCount = 4 Then
                    Timer1.Interval = 20
                    LoopCount = 0
                End If

                FrameIndex = 0

            End If

            FrameIndex += 1
            RenderFrame()

        Catch ex As Exception
        End Try
    End Sub

    Public Sub StartAnimation()
        If Not Preferences.SplashEnabled Then My.Forms.MainForm2.OnSplashClosed() : Return
        Timer2.Start()
        FadeDirection = 2

    End Sub

    Private Sub Timer2_Tick(ByVal sender As Object, ByVal e As EventArgs)
        Try
            If FadeDirection = 1 Then

                FadeLevel += 15

                If FadeLevel > 255 Then

                    Timer2.Stop()
                    FadeLevel = 255
                    My.Forms.MainForm2.OnSplashShown()

                    Return

                End If

            Else

                FadeLevel -= 15

                If FadeLevel < 0 Then

                    Timer1.Stop()
                    Timer2.Stop()
                    FadeLevel = 1
                    My.Forms.MainForm2.OnSplashClosed()

                    Return

                End If

            End If

            If Not IsAnimating Then RenderFrame()

        Catch ex As Exception
        End Try
    End Sub

#End Region

End Class
