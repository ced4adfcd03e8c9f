Imports System.IO
Imports System.Reflection
Imports System.Threading
Imports PAX_Setup
Imports Xunit

''' <summary>
''' xUnit runs classes that share a collection name one after another, so these tests never overlap
''' on Application.Idle, Application.OpenForms or the moved Drivers folder.
''' </summary>
<Collection("Forms")>
Public Class DriverLinkTests
    ''' <summary>
    ''' The expected paths are built as BaseDir followed by a relative target, so this trailing "/"
    ''' must match the folder the code under test sees.
    ''' </summary>
    Private Shared ReadOnly BaseDir As String = AppDomain.CurrentDomain.BaseDirectory & "/"
    Private Shared ReadOnly Opened As String = Path.Combine(Path.GetTempPath(), "pax-xdg-open.log")

    Shared Sub New()
        ' The test host gives this domain its folder without the trailing separator that a started program has.
        Dim setup = CType(GetType(AppDomain).GetProperty("SetupInformationNoCopy", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(AppDomain.CurrentDomain), AppDomainSetup)
        ' The expected paths depend on this value, so it must be set before any form is created.
        setup.ApplicationBase = BaseDir
        ' An xdg-open first on PATH that records the path it is handed.
        Dim bin = Path.Combine(Path.GetTempPath(), "pax-opener")
        Directory.CreateDirectory(bin)
        ' The script writes to a .tmp file and then renames it. This way OpenedPath never sees a
        ' half-written log. printf %s adds no newline, so the log holds exactly the path.
        File.WriteAllText(Path.Combine(bin, "xdg-open"), "#!/bin/sh" & vbLf & "printf %s ""$1"" > """ & Opened & ".tmp"" && mv """ & Opened & ".tmp"" """ & Opened & """" & vbLf)
        System.Diagnostics.Process.Start("chmod", "+x " & bin & "/xdg-open").WaitForExit()
        ' The opener folder is put first on PATH, so its xdg-open is found before any system one.
        Environment.SetEnvironmentVariable("PATH", bin & ":" & Environment.GetEnvironmentVariable("PATH"))
    End Sub

    Private Shared Sub ClickLink(linkName As String)
        ' Find searches nested controls, and index 0 throws if no control has that name. Invoking
        ' the protected OnLinkClicked with the label's first link raises LinkClicked as a user
        ' click would.
        Dim link = CType(New DriverInstall().Controls.Find(linkName, True)(0), LinkLabel)
        GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))})
    End Sub

    Private Shared Function OpenedPath(waitMilliseconds As Integer) As String
        Dim deadline = DateTime.Now.AddMilliseconds(waitMilliseconds)
        ' The opener runs as a separate process, so this polls every 50 ms until the log appears
        ' or the deadline passes. If it never appears, the function returns Nothing.
        While Not File.Exists(Opened) AndAlso DateTime.Now < deadline
            Thread.Sleep(50)
        End While
        Return If(File.Exists(Opened), File.ReadAllText(Opened), Nothing)
    End Function

    <Theory>
    <InlineData("Paxmanuallbl", "Drivers/PAX/PAX_D180_Implementation_Manual.pdf")>
    <InlineData("PaxLink", "Drivers/PAX")>
    Public Sub LinkHandsItsShippedTargetToTheOpener(linkName As String, target As String)
        ' Deleting the log first stops an earlier run's log from passing this check.
        File.Delete(Opened)
        ClickLink(linkName)
        Assert.Equal(BaseDir & target, OpenedPath(10000))
    End Sub

    <Theory>
    <InlineData("Paxmanuallbl", "Manual does not exist")>
    <InlineData("PaxLink", "Drivers folder not found,Kindly re-install Setup")>
    Public Sub LinkWithoutDriversShowsItsErrorAndOpensNothing(linkName As String, message As String)
        Dim shown As String = Nothing
        Dim onIdle As EventHandler =
            Sub()
                ' Application.Idle fires while the error box's message loop waits. The handler
                ' finds the box by its "Error" title, copies its private text and closes it, so
                ' the click can return.
                Dim box = Application.OpenForms.Cast(Of Form)().FirstOrDefault(Function(f) f.Text = "Error")
                If box IsNot Nothing Then
                    shown = CStr(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
                    box.Close()
                End If
            End Sub
        File.Delete(Opened)
        Directory.Move(BaseDir & "Drivers", BaseDir & "Drivers.away")
        AddHandler Application.Idle, onIdle
        Try
            ClickLink(linkName)
        Finally
            RemoveHandler Application.Idle, onIdle
            Directory.Move(BaseDir & "Drivers.away", BaseDir & "Drivers")
        End Try
        Assert.Equal(message, shown)
        ' The shorter wait only gives a stray opener time to write. Nothing means no path was
        ' handed on.
        Assert.Null(OpenedPath(1000))
    End Sub
End Class
