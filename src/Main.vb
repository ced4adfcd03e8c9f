''' <summary>
''' Opens the driver install dialog modally, blocking this window until it closes.
''' </summary>
Public Class Main
    Private Sub Driverbtn_Click(sender As Object, e As EventArgs) Handles Driverbtn.Click
        Dim DriverForm As DriverInstall = New DriverInstall()
        DriverForm.ShowDialog()
    End Sub
End Class
