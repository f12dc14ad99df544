Module Module1

    Sub WaitMSecs(ByVal MSecs As Integer)
        ' This subroutine stops processing for the specified number
        ' of milliseconds while continuing to respond to user events.
        Dim EndTimer As Double
        Dim StartTimer As Double
        StartTimer = DateAndTime.Timer
        EndTimer = StartTimer + MSecs / 1000
        ' Timer counts seconds since midnight, so an end time past midnight wraps around,
        ' and the time waited so far is counted the same way.
        If EndTimer >= 86400 Then
            EndTimer = EndTimer - 86400
        End If
        Do While (DateAndTime.Timer - StartTimer + 86400) Mod 86400 < (EndTimer - StartTimer + 86400) Mod 86400
            System.Windows.Forms.Application.DoEvents()
        Loop

    End Sub

End Module
