Module Module1

    Sub WaitMSecs(ByVal MSecs As Integer)
        ' This subroutine stops processing for the specified number
        ' of milliseconds while continuing to respond to user events.
        Dim EndTimer As Double
        EndTimer = DateAndTime.Timer + MSecs / 1000
        ' Timer counts seconds since midnight, so an end time past midnight wraps around.
        If EndTimer > 86399 Then
            EndTimer = EndTimer - 86399
        End If
        Do While (EndTimer > DateAndTime.Timer)
            System.Windows.Forms.Application.DoEvents()
        Loop

    End Sub

End Module
