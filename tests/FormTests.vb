Imports System.IO
Imports ToDoMail_Utility
Imports Xunit

Public Class FormTests
    ''' <summary>
    ''' Saves the flag into the shared default settings so that each test starts from a known value,
    ''' whatever an earlier test left.
    ''' </summary>
    Private Shared Function StartWith(ByVal noViewReadMe As Boolean) As ToDoMail_Utility.My.MySettings
        Dim settings = ToDoMail_Utility.My.MySettings.Default
        settings.NoViewReadMe = noViewReadMe
        settings.Save()
        Return settings
    End Function

    Private Shared Function ShowMain(ByVal noViewReadMe As Boolean) As Boolean
        StartWith(noViewReadMe)
        Dim form As New Main
        form.Show()
        ' Main's Load handler runs during Show, so at this point a browser form exists only if the
        ' flag was False.
        Dim opened = Application.OpenForms.OfType(Of browser)().Any()
        ' Copies the forms to a list first, because closing them changes Application.OpenForms
        ' during the loop.
        For Each f In Application.OpenForms.Cast(Of Form)().ToList()
            f.Close()
        Next
        Return opened
    End Function

    <Fact>
    Public Sub MainOpensReadMeUnlessNoViewReadMe()
        Assert.True(ShowMain(False))
        Assert.False(ShowMain(True))
    End Sub

    <Fact>
    Public Sub TickedBoxClosedWithButtonSavesNoViewReadMe()
        Dim settings = StartWith(False)
        Dim form As New browser
        form.Show()
        form.CheckBox1.Checked = True
        form.Button1.PerformClick()
        Assert.True(form.IsDisposed)
        ' Reload rereads the saved store, so the check sees what was persisted rather than the
        ' in-memory value.
        settings.Reload()
        Assert.True(settings.NoViewReadMe)
    End Sub

    <Fact>
    Public Sub UntickedBoxSavesNothing()
        Dim settings = StartWith(False)
        Dim form As New browser
        form.Show()
        form.Close()
        settings.Reload()
        Assert.False(settings.NoViewReadMe)
    End Sub

    <Fact>
    Public Sub ReadMeIsWhereBrowserLooks()
        ' Looks beside the assembly that holds browser, not in the working directory.
        Dim folder = Path.GetDirectoryName(GetType(browser).Assembly.Location)
        Assert.True(File.Exists(folder + "\readme\readme.html"))
    End Sub
End Class
