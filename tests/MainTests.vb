Imports PAX_Setup
Imports Xunit

<Collection("Forms")>
Public Class MainTests
    ''' <summary>
    ''' The subclass only exposes the protected OnCreateMainForm, which assigns MainForm without
    ''' running the application.
    ''' </summary>
    Private Class StartProbe
        Inherits Global.PAX_Setup.My.MyApplication

        Public Function CreatedMainForm() As Form
            OnCreateMainForm()
            Return MainForm
        End Function
    End Class

    <Fact>
    Public Sub StartMakesMainTheMainFormWithItsImages()
        Dim mainForm = Assert.IsType(Of Main)(New StartProbe().CreatedMainForm())
        Assert.Equal("PAX Driver Setup", mainForm.Text)
        Assert.NotNull(mainForm.PictureBox1.Image)
        Assert.NotNull(mainForm.Driverbtn.Image)
    End Sub

    <Fact>
    Public Sub DriverButtonShowsDriverInstallModally()
        Dim mainForm As New Main()
        Dim dialog As DriverInstall = Nothing
        Dim wasModal As Boolean
        ' If the button opens the dialog with ShowDialog, PerformClick blocks until it closes. The
        ' check and the Close therefore run from Idle inside that modal loop.
        Dim onIdle As EventHandler =
            Sub()
                dialog = Application.OpenForms.OfType(Of DriverInstall)().FirstOrDefault()
                If dialog IsNot Nothing AndAlso dialog.Visible Then
                    wasModal = dialog.Modal
                    dialog.Close()
                End If
            End Sub
        ' PerformClick raises Click only when the button can be selected, and that requires its
        ' form to be shown.
        mainForm.Show()
        AddHandler Application.Idle, onIdle
        Try
            mainForm.Driverbtn.PerformClick()
        Finally
            RemoveHandler Application.Idle, onIdle
            mainForm.Dispose()
        End Try
        Assert.NotNull(dialog)
        Assert.Equal("DriverInstallation", dialog.Text)
        Assert.True(wasModal)
    End Sub

    <Fact>
    Public Sub CloseButtonDisposesTheDialog()
        Dim dialog As New DriverInstall()
        ' Shown for the same reason, so the button's click handler actually runs.
        dialog.Show()
        dialog.Closebtn.PerformClick()
        Assert.True(dialog.IsDisposed)
    End Sub
End Class
