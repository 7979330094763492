' Shows the readme HTML from the program's folder in an embedded browser, and if the checkbox is
' ticked whenever the form closes, stores the NoViewReadMe setting.
Imports System.IO
Imports System.Reflection

Public Class browser
    ''' <summary>
    ''' Starts with a backslash because it is appended straight onto a folder path that has no
    ''' trailing separator.
    ''' </summary>
    Private Const README_PATH As String = "\readme\readme.html"

    Private Sub browser_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If CheckBox1.Checked = True Then
            SetNoViewReadMe()
        End If
    End Sub

    Private Sub browser_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        '実行中プログラムフォルダを取得
        Dim strFolder As String = Path.GetDirectoryName(Assembly.GetExecutingAssembly().Location)
        '実行中プログラムフォルダ＋readme.htmlのパスを作成
        Dim strReadMe As String = strFolder + README_PATH
        WebBrowser1.Navigate(strReadMe)
    End Sub


    ''' <summary>
    ''' Saves at once, because SaveMySettingsOnExit is False.
    ''' </summary>
    Private Sub SetNoViewReadMe()
        My.Settings.NoViewReadMe = True
        My.Settings.Save()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Closing here also runs the FormClosing check.
        Me.Close()
    End Sub
End Class
