Public Class Form1
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim Lo As Long, Hi As Long, I As ULong, Count As Integer, Tests As ULong

        ' Shows the form first so it is visible while the long loops below run inside Load.
        Me.Show()

        ' Stops at the first value from 10^19 upward for which MR_Primer returns 1 with base 2.
        For I = 10000000000000000000UL To 10000000000000010240UL
            If MR_Primer(I, 2) = 1 Then
                Txt.Text = Format(I, "#,###")
                Exit For
            End If
        Next

        Txt2.Text = "Testing...."
        ' Lets the status text repaint before the timed loop blocks the UI thread.
        Application.DoEvents()
        Tests = 1000000UL
        Lo = timeGetTime()
        For I = 10000000000000000000UL To CULng(1.0E+19 + Tests)
            If TrialDivide(I) <> 0 Then
                Count = Count + MR_Primer(I, 2)
            End If
        Next
        Hi = timeGetTime()

        Txt.Text = Format(Count, "#,###") & " Probable primes found."
        ' The rate is Tests*1000 over elapsed milliseconds; for example, 1,000,000 tests in 2,000
        ' ms gives 500,000.
        Txt2.Text = Format(Fix(Tests * 1000.0 / (Hi - Lo)), "#,###") & " tests per second."
    End Sub
End Class
