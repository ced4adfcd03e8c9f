' Lets the user open the PAX implementation manual or the PAX drivers folder, both under
' Drivers\PAX beside the application's base directory, and shows an error box when either is
' missing.
Imports System.IO

Public Class DriverInstall
    Private Sub Paxmanuallbl_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles Paxmanuallbl.LinkClicked
        Dim strFileName = System.AppDomain.CurrentDomain.BaseDirectory + "Drivers\PAX\PAX_D180_Implementation_Manual.pdf"
        If File.Exists(strFileName) Then
            ' Process.Start hands the path to the shell, so the PDF opens in whatever program is
            ' associated with that file type.
            Process.Start(strFileName)
        Else
            MessageBox.Show("Manual does not exist", "Error")
        End If
    End Sub

    Private Sub PaxLink_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles PaxLink.LinkClicked
        Dim strFolderPath As String
        strFolderPath = System.AppDomain.CurrentDomain.BaseDirectory + "Drivers\PAX"
        If Directory.Exists(strFolderPath) Then
            Process.Start(strFolderPath)
        Else
            MessageBox.Show("Drivers folder not found,Kindly re-install Setup", "Error", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    Private Sub Closebtn_Click(sender As Object, e As EventArgs) Handles Closebtn.Click
        ' Disposing the form closes it, which also ends the modal ShowDialog call made from Main.
        Me.Dispose()
    End Sub
End Class
