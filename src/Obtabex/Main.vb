Imports ___codefort
Imports System.Runtime.CompilerServices

Namespace Global.Obtabex
Public NotInheritable Class Main

    <STAThread()>
    Public Shared Sub Main(ByVal args() As String)
        RunApplication(args)
    End Sub

    <STAThread()>
    <MethodImpl(MethodImplOptions.NoInlining Or MethodImplOptions.NoOptimization)>
    Public Shared Sub RunApplication(ByVal args() As String)
        Dim count As Integer = 0

        Try
            Dim processes() As Process = Process.GetProcessesByName(Application.ProductName)
            For i As Integer = 0 To UBound(processes)
                Application.DoEvents()
                If processes(i).ProcessName = StringTable.GetString("lOZZ[KZLK" & ChrW(11) & "YMZZ") Then
                    count += 1
                End If
            Next
            If count > 1 Then
                MsgBox(StringTable.GetString("~QPKWZM" & ChrW(31) & "VQLK^Q\Z" & ChrW(31) & "PY" & ChrW(31) & "lOZZ[KZLK" & ChrW(11) & "YMZZ" & ChrW(31) & "VL" & ChrW(31) & "^SMZ^[F" & ChrW(31) & "MJQQVQX" & ChrW(31) & "PQ" & ChrW(31) & "FPJM" & ChrW(31) & "LFLKZR" & ChrW(30)))
                Return
            End If
        Catch ex As Exception
        End Try

        Try
            Application.EnableVisualStyles()
            Application.DoEvents()

            If args.Length > 0 Then

                For Each item As String In args
                    If item = StringTable.GetString(ChrW(18) & "R") Or item = StringTable.GetString(ChrW(18) & "WV[[ZQ") Or item = StringTable.GetString("") Then
                        Preferences.CommandLineMode = True
                        Preferences.NormalMode = False
                    End If
                Next

                Application.Run(My.Forms.MainForm2)
                End
            Else
                Application.Run(My.Forms.MainForm2)
                End
            End If

        Catch ex As Exception
            MsgBox(Err.Description & StringTable.GetString("25") & Err.Source)
        End Try

    End Sub

End Class
End Namespace
